''' <summary>
''' Turns an existing sales ticket (IDTransaccionTicket) into an invoice under a chosen timbrado, or
''' point of issue. On load, Inicializar and CargarInformacion read the last timbrado from the INI
''' file and ask for one if none is stored. They then load it through CargarTimbrado and read the
''' ticket to fill the totals, the credit mode and the client. Facturar calls SpTicket; for an
''' electronic timbrado the closing steps run in the asyncExecutor event handlers, otherwise it
''' prints, saves, raises Facturado and closes here. Two timers blink warning labels while the
''' timbrado is near expiry or has few numbers left. The caller's properties are read during Load,
''' so they must be set before the form is shown.
''' </summary>
Public Class frmTicketVenta

    'CLASES
    Dim CSistema As New CSistema
    ''' <summary>
    ''' Reads and writes keys TIMBRADO, IDTIMBRADO and NUMERO in the INI section named after this
    ''' form (Me.Name).
    ''' </summary>
    Dim CArchivoInicio As New CArchivoInicio
    ''' <summary>
    ''' Declared WithEvents so the DECompletado and DEError handlers below finish an electronic
    ''' invoice; Facturar sets its fields before starting it.
    ''' </summary>
    Private WithEvents asyncExecutor As New CAsync

    'EVENTOS

    'IDTIMBRADO: Devuelve el ID del Timbrado seleccionado
    'TIMBRADO: Devuelve el nro de timbrado seleccionado a la clase llamadora
    Event TimbradoSeleccionado(ByVal vIDTimbrado As Integer, ByVal Timbrado As String)

    'EVENTO QUE INDICA QUE SE COMPLETO EL PROCESO DE FACTURACION
    Event Facturado()

    'VARIABLES
    Public Property IDTransaccionCaja As Integer
    Public Property IDTransaccionTicket As Integer
    ''' <summary>
    ''' Filled from the IDTransaccionVenta column SpTicket returns; printing, the electronic
    ''' document and CPentaAPI all use this invoice ID, not the ticket ID.
    ''' </summary>
    Public Property IDTransaccionFactura As Integer
    Public Property IDTimbrado As Integer
    ''' <summary>
    ''' Set to True only after SpTicket reports success, so it stays False after a cancel or a
    ''' failed call.
    ''' </summary>
    Public Property Procesado As Boolean
    ''' <summary>
    ''' Overwritten in CargarInformacion from the ticket row's Credito column, so a value set by the
    ''' caller does not survive loading.
    ''' </summary>
    Public Property Credito As Boolean
    ''' <summary>
    ''' When True, SpTicket gets operation FACTURARVARIOS instead of FACTURAR, and nothing is
    ''' printed for a non-electronic timbrado.
    ''' </summary>
    Public Property Varios As Boolean
    ''' <summary>
    ''' Total and IVA are shown first, then replaced by the ticket row's Total and TotalIVA once the
    ''' ticket is found.
    ''' </summary>
    Public Property Total As Decimal
    Public Property IVA As Decimal
    ''' <summary>
    ''' Passed to the timbrado selector; looked up in CargarInformacion only when no timbrado is
    ''' stored, otherwise after it in Inicializar.
    ''' </summary>
    Public Property IDOperacion As Integer

    ''' <summary>
    ''' Load entry point; CargarInformacion runs before IDOperacion is assigned, which is why
    ''' CargarInformacion looks it up itself when it must open the selector.
    ''' </summary>
    Sub Inicializar()

        'Carga la configuracion inicial
        CargarInformacion()

        'Obtenemos el IDOperacion
        IDOperacion = CSistema.ObtenerIDOperacion("frmVenta", "VENTAS CLIENTES", "FATCLI")

        'Seleccionar texto
        txtNroComprobante.SelectAll()
        ' Focus ends on the client's RUC box so the cashier can type the customer straight away.
        OcxCliente1.Focus()
        OcxCliente1.txtRUC.Focus()
        Me.ActiveControl = OcxCliente1

    End Sub

    ''' <summary>
    ''' Order matters: the timbrado is loaded first, then the ticket row replaces the caller's
    ''' totals and sets credit mode and client.
    ''' </summary>
    Sub CargarInformacion()

        'TIMBRADO
        txtTimbrado.EditValue = CArchivoInicio.IniGet(VGArchivoINI, Me.Name, "TIMBRADO", "")
        ' The "0" default means a missing key falls into the selector branch below.
        IDTimbrado = CArchivoInicio.IniGet(VGArchivoINI, Me.Name, "IDTIMBRADO", "0")

        'Si no tiene configurado nada entonces mostramos el selector de timbrados para que seleccione uno
        If IDTimbrado = 0 Then

            'Preguntar si desea buscar un timbrado en la lista
            If MessageBox.Show("Seleccione un timbrado de la lista para continuar!", "Timbrado", MessageBoxButtons.YesNo, MessageBoxIcon.Error) = Windows.Forms.DialogResult.No Then
                ' Answering No leaves the whole method, so neither the timbrado nor the ticket,
                ' totals or client are loaded.
                Exit Sub
            End If

            'Verificar si tiene idoperacion
            If IDOperacion = 0 Then
                IDOperacion = CSistema.ObtenerIDOperacion("frmVenta", "VENTAS CLIENTES", "FATCLI")
            End If

            'Llamar al selector de timbrados
            SeleccionarTimbrado()

        End If

        'Seleccionar el timbrado configurado
        CargarTimbrado()

        'Comprobante
        txtTotal.EditValue = Total
        ' The caller's values stay on screen if the ticket query below fails.
        txtIVA.EditValue = IVA

        'VERIFICAR PRIMERO SI EXISTE EL COMPROBANTE EN LA TABLA TICKET DE LA BASE DE DATOS
        Dim dRow As DataRow = Nothing
        ' This overload returns the first row through dRow; a False result exits before credit
        ' mode or client are set.
        If CSistema.ExecuteToDataTable(dRow, "Select * From VTicket Where IDEntidad=" & vgIDEntidad & " And IDTransaccion=" & IDTransaccionTicket, "", 30) = False Then
            Exit Sub
        End If

        'N_Buscar Ad Si hay un carrito creado
        Try

            ' With the BocaCobranza setting on, a ticket without detail lines is refused and the
            ' form closes; any exception in this block is ignored and loading continues.
            If vgConfiguracionesTPV("BocaCobranza") = True Then
                Dim dtTemp As DataTable = CSistema.ExecuteToDataTable("Select * From VDetalleTicket Where IDEntidad=" & vgIDEntidad & " And IDTransaccion=" & IDTransaccionTicket, "", 30, True, True, True)

                If dtTemp.Rows.Count = 0 Then
                    MessageBox.Show("El comprobante no tiene ningun detalle para ser facturado!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Me.Close()
                    Exit Sub
                End If

            End If

        Catch ex As Exception

        End Try


        'TOTAL Y TOTAL DE IVA
        CSistema.CargarRowEnControl(dRow, "Total", txtTotal, False)
        ' The ticket row's figures now replace the Total and IVA set by the caller.
        CSistema.CargarRowEnControl(dRow, "TotalIVA", txtIVA, False)

        'Si es credito entonces bloquear numeros
        If dRow("Credito") = True Then
            Credito = True
            txtVencimiento.Properties.ReadOnly = False
            txtVencimiento.Focus()
        Else
            Credito = False
            txtVencimiento.EditValue = Date.Today
        End If

        ' The second FormatoMoneda argument follows the system currency licence, the same test
        ' that adds currency and exchange rate in Facturar.
        If vgLicenciaMonedaSistema > 0 Then
            txtTotal.EditValue = CSistema.FormatoMoneda(txtTotal.EditValue, True)
            txtIVA.EditValue = CSistema.FormatoMoneda(txtIVA.EditValue, True)
        Else
            txtTotal.EditValue = CSistema.FormatoMoneda(txtTotal.EditValue, False)
            txtIVA.EditValue = CSistema.FormatoMoneda(txtIVA.EditValue, False)
        End If

        'CLIENTE
        OcxCliente1.Seleccionar(dRow("IDCliente"))

    End Sub

    ''' <summary>
    ''' Runs from FormClosing on every close, so the next opening starts with the same timbrado and
    ''' skips the selector.
    ''' </summary>
    Sub GuardarInformacion()

        CArchivoInicio.IniWrite(VGArchivoINI, Me.Name, "TIMBRADO", txtTimbrado.EditValue)
        CArchivoInicio.IniWrite(VGArchivoINI, Me.Name, "IDTIMBRADO", IDTimbrado)

    End Sub

    ''' <summary>
    ''' Validates, calls SpTicket, and on success either starts the electronic document or prints
    ''' and closes; a failure keeps the form open for another try.
    ''' </summary>
    Sub Facturar()

        'Validaciones
        If Credito = True Then
            ' A credit invoice is refused while the RUC box still reads XXX.
            If OcxCliente1.txtRUC.EditValue = "XXX" Then
                MessageBox.Show("Seleccione un cliente para continuar!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If

            If txtVencimiento.EditValue Is Nothing Then
                MessageBox.Show("Ingrece vencimiento de factura credito para continuar!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If
        End If

        ' Each ConcatenarParametro call appends one named argument to this Exec statement.
        Dim Consulta As String = "Exec SpTicket "

        'Informacion
        CSistema.ConcatenarParametro(Consulta, "@IDTransaccion", IDTransaccionTicket, True)
        CSistema.ConcatenarParametro(Consulta, "@IDTransaccionCaja", IDTransaccionCaja, True)
        CSistema.ConcatenarParametro(Consulta, "@IDCliente", OcxCliente1.IDCliente, True)
        ' The timbrado ID is the stored procedure's point-of-issue argument.
        CSistema.ConcatenarParametro(Consulta, "@IDPuntoExpedicion", IDTimbrado, True)
        CSistema.ConcatenarParametro(Consulta, "@NroComprobante", txtNroComprobante.EditValue, False)
        CSistema.ConcatenarParametro(Consulta, "@Telefono", txtTelefono.EditValue.ToString, False)
        CSistema.ConcatenarParametro(Consulta, "@Direccion", txtDireccion.EditValue.ToString, False)
        CSistema.ConcatenarParametro(Consulta, "@Email", txtEmail.EditValue.ToString, False)

        'Creditos
        If Credito = True Then
            ' Only credit sales send a due date, formatted for the database, and the @Credito
            ' flag; cash sales omit both.
            CSistema.ConcatenarParametro(Consulta, "@FechaVencimiento", CSistema.FormatoFechaBaseDatos(txtVencimiento.EditValue), False)
            CSistema.ConcatenarParametro(Consulta, "@Credito", True, False)
        End If

        If Varios = True Then
            CSistema.ConcatenarParametro(Consulta, "@Operacion", "FACTURARVARIOS", False)
        Else
            CSistema.ConcatenarParametro(Consulta, "@Operacion", "FACTURAR", False)
        End If


        'Datos generales
        CSistema.ConcatenarParametro(Consulta, "@IDUsuario", vgIDUsuario, True)
        CSistema.ConcatenarParametro(Consulta, "@IDSucursal", vgIDSucursal, True)
        CSistema.ConcatenarParametro(Consulta, "@IDDeposito", vgIDDeposito, True)
        CSistema.ConcatenarParametro(Consulta, "@IDTerminal", vgIDTerminal, True)

        'Moneda de Venta
        If vgLicenciaMonedaSistema > 0 Then
            CSistema.ConcatenarParametro(Consulta, "@IDMonedaSistema", vgLicenciaMonedaSistema, True)
            CSistema.ConcatenarParametro(Consulta, "@Cotizacion", CSistema.FormatoNumeroBaseDatos(vgCotizacionDelDia, False, 2), True)
        End If

        Dim dRow As DataRow = Nothing
        ' On a False result nothing changes: Procesado stays False and the form stays open.
        If CSistema.ExecuteToDataTable(dRow, Consulta, "", 30) = False Then
            Exit Sub
        End If

        'Verificamos errores
        If CBool(dRow("Procesado")) = False Then
            MessageBox.Show(dRow("Mensaje").ToString, "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        'Capturamos el idtransaccion
        IDTransaccionFactura = dRow("IDTransaccionVenta")
        Procesado = True

        ' For an electronic timbrado the INI save, the Facturado event and closing wait for
        ' DECompletado or DEError instead of running here.
        If lblTipoTimbrado.Text = "ELECTRONICO" Then

            'Asignamos valores y cargamos
            asyncExecutor._sistema = CSistema
            asyncExecutor.IDTransaccionFactura = IDTransaccionFactura
            asyncExecutor.FormPadre = Me

            asyncExecutor.ExecuteAsyncDE()

            ' With vgCuadroDialogoAlImprimir on, the KuDE print is requested right after
            ' ExecuteAsyncDE returns, not from the completion handler.
            If vgCuadroDialogoAlImprimir = True Then
                Dim CDE As New CDE
                CDE.IDTransaccion = IDTransaccionFactura
                CDE.KuDE(CDE.ENUMKudeOperacion.Imprimir)

            End If

        Else

            'IMPRESIONES
            'Si es con cargos Varios entonces no imprimir
            If Varios = False Then
                'Si es electronica no se imprime aqui
                If lblTipoTimbrado.Text = "ELECTRONICO" Then
                Else
                    ' Runs whenever Varios is False, since this Else branch is only reached for
                    ' non-electronic timbrados.
                    Imprimir()
                End If
            End If

            'Guardar informacion
            CArchivoInicio.IniWrite(VGArchivoINI, Me.Name, "TIMBRADO", txtTimbrado.Text)
            CArchivoInicio.IniWrite(VGArchivoINI, Me.Name, "NUMERO", txtNroComprobante.Text)

            'Si esta conectado con pentaapi entonces enviamos
            If vgIDEntidad = 409 Then
                Dim CPentaAPI As New CPentaAPI
                CPentaAPI.IDTransaccion = IDTransaccionFactura
                CPentaAPI.Factura()
            End If

            'Lanzamos al evento de comprobante procesado se utilia en la clase llamadora PuntoExpedicion para actualizar la lista de facturas y cuadros informativos
            RaiseEvent Facturado()

            ' Closing fires FormClosing, where GuardarInformacion writes TIMBRADO again along with
            ' IDTIMBRADO.
            Me.Close()
        End If

    End Sub

    ''' <summary>
    ''' SpConfiguracionImpresion picks the print setup for this entity and invoice; only the first
    ''' row returned is used.
    ''' </summary>
    Sub Imprimir()

        'Impresion del Ticket
        Dim CImpresionTicket As New CImpresionTicket

        'Buscamos el formato configurado para imprimir
        Dim CImpresion As CImpresion
        Dim dRow As DataRow

        Dim Consulta As String = "Exec SpConfiguracionImpresion"
        'Parametros mas incidentes
        CSistema.ConcatenarParametro(Consulta, "@IDEntidad", vgIDEntidad, False)
        CSistema.ConcatenarParametro(Consulta, "@IDTransaccion", IDTransaccionFactura, False)

        'Ejecutamos
        Dim dtTemp As DataTable = CSistema.ExecuteToDataTable(Consulta, "", 30, True, True, True)

        ' A Nothing result exits silently; an empty table shows a message first.
        If dtTemp Is Nothing Then
            Exit Sub
        End If

        'Validamos
        If dtTemp.Rows.Count = 0 Then
            MessageBox.Show("No se encontro el registro solicitado", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        dRow = dtTemp.Rows(0)

        ' Without automatic printing the user is asked first, and No skips printing; the invoice
        ' is already saved either way.
        If vgConfiguracionesTPV("ImpresionAutomaticaFactura") = False Then
            'Preguntar si desea imprimir el comprobante o no
            If MessageBox.Show("Desea imprimir el comprobante?", "Atención", MessageBoxButtons.YesNo, MessageBoxIcon.Information) = Windows.Forms.DialogResult.No Then
                Exit Sub
            End If
        End If

        ' For a self-printing timbrado the Ticket and A4 flags are checked separately, so one
        ' invoice can print in both formats.
        If dRow("AutoImpresor") Then

            If dRow("Ticket") = True Then
                CImpresionTicket.FormPadre = Me
                ' Ticket format prints from the ticket transaction, while A4 prints from the
                ' invoice transaction.
                CImpresionTicket.IDTransaccion = IDTransaccionTicket
                CImpresionTicket.ImprimirTicketVentaTimbrado()
            End If

            If dRow("A4") = True Then
                CImpresionTicket.FormPadre = Me
                CImpresionTicket.Autoimpresor(IDTransaccionFactura, dRow("Formato").ToString)
            End If

        Else

            ' Otherwise a print form and printer are needed; the user's choice is stored in the
            ' globals, so later invoices in the session reuse it without asking.
            If (vgIDFormularioImpresionFacura Is Nothing) Or (vgImpresoraFactura Is Nothing) Then
                MessageBox.Show("Debe seleccionar un Formulario de Impresion!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Dim frm As New frmFormularioImpresionSeleccionar
                FGMostrarFormulario(Me, frm, "Seleccionar formulario", Windows.Forms.FormBorderStyle.None, FormStartPosition.CenterScreen, True, False, False, True)
                vgIDFormularioImpresionFacura = frm.IDFormulario
                vgImpresoraFactura = frm.Impresora
            End If

            CImpresion = New CImpresion
            CImpresion.IDTransaccion = IDTransaccionFactura
            CImpresion.IDFormularioImpresion = vgIDFormularioImpresionFacura
            CImpresion.Impresora = vgImpresoraFactura
            CImpresion.Test = False
            ' CImpresion gets the transaction, form and printer, then Inicializar runs before
            ' Imprimir.
            CImpresion.Inicializar()
            CImpresion.Imprimir()

        End If

    End Sub

    ''' <summary>
    ''' Closing still runs GuardarInformacion, but Procesado stays False and Facturado is not
    ''' raised.
    ''' </summary>
    Sub Cancelar()

        Me.Close()

    End Sub

    ''' <summary>
    ''' Called on every Timer1 tick (1000 ms), so the label switches between yellow and transparent
    ''' each second, showing the count in txtResta.
    ''' </summary>
    Sub CambiarColorNumeracion()

        If lblNumeracion.BackColor = Color.Transparent Then
            lblNumeracion.BackColor = Color.Yellow
        Else
            lblNumeracion.BackColor = Color.Transparent
        End If

        lblNumeracion.Text = "ATENCION!!! Solo quedan (" & txtResta.Text & ") numeros disponibles."

    End Sub

    ''' <summary>
    ''' Timer2 does the same blinking for the expiry warning, whose text
    ''' AlertaFechaVencimientoTimbrado sets once.
    ''' </summary>
    Sub CambiarColorVencimiento()

        If lblVencimiento.BackColor = Color.Transparent Then
            lblVencimiento.BackColor = Color.Yellow
        Else
            lblVencimiento.BackColor = Color.Transparent
        End If

    End Sub

    ''' <summary>
    ''' If the selector closes without a choice, IDTimbrado and the loaded data stay unchanged and
    ''' no event is raised.
    ''' </summary>
    Sub SeleccionarTimbrado()

        'Volver a seleccionar un timbrado
        Dim frm As New frmTimbradoSeleccionar
        frm.IDoperacion = IDOperacion
        FGMostrarFormulario(Me, frm, "Timbrados", Windows.Forms.FormBorderStyle.FixedToolWindow, FormStartPosition.CenterScreen, True, False, False, True)

        If frm.Procesado = False Then
            Exit Sub
        End If

        'Seleccionamos el timbrado
        IDTimbrado = frm.IDPuntoExpedicion

        'Cargamos el timbrado seleccionado
        CargarTimbrado()

        'Levantamos el evento
        RaiseEvent TimbradoSeleccionado(frm.IDPuntoExpedicion, frm.PuntoExpedicion)

    End Sub

    ''' <summary>
    ''' Loads the VPuntoExpedicion row for IDTimbrado into the controls; lblTipoTimbrado then
    ''' decides the electronic or printed path in Facturar and whether the number can be edited.
    ''' </summary>
    Sub CargarTimbrado()

        Dim Dt As DataRow = Nothing
        ' If the query fails, the controls keep whatever timbrado was shown before.
        If CSistema.ExecuteToDataTable(Dt, "Select * From VPuntoExpedicion Where IDEntidad=" & vgIDEntidad & " And ID=" & IDTimbrado, "", 30) = False Then
            Exit Sub
        End If

        CSistema.CargarRowEnControl(Dt, "Timbrado", txtTimbrado, False)
        CSistema.CargarRowEnControl(Dt, "Sucursal", txtSucursal, False)
        CSistema.CargarRowEnControl(Dt, "TipoComprobante", txtTipoComprobante, False)

        'Numeradores
        CSistema.CargarRowEnControl(Dt, "ReferenciaSucursal", txtReferenciaSucursal, False)
        CSistema.CargarRowEnControl(Dt, "ReferenciaPunto", txtReferenciaTerminal, False)
        CSistema.CargarRowEnControl(Dt, "ProximoNumero", txtNroComprobante, False)
        CSistema.CargarRowEnControl(Dt, "TalonarioActual", txtTalonario, False)

        'Tipo Timbrado
        CSistema.CargarRowEnControl(Dt, "TipoTimbrado", lblTipoTimbrado, False)

        'Saldo
        CSistema.CargarRowEnControl(Dt, "Saldo", txtRestanteTalonario, False)

        'Alertas
        AlertaFechaVencimientoTimbrado(Dt("Vencimiento"))
        ' Both alerts are recomputed from the database row each time a timbrado is loaded.
        AlertaNumeracion(Dt("NumeracionDesde"), Dt("NumeracionHasta"), Dt("ProximoNumero"))

        'Numeraciones
        txtDesde.EditValue = Dt("NumeracionDesde")
        txtHasta.EditValue = Dt("NumeracionHasta")

        ' Only a PREIMPRESO timbrado lets the user type the number; for the others the row's
        ' ProximoNumero is fixed.
        If lblTipoTimbrado.Text = "PREIMPRESO" Then
            txtNroComprobante.Properties.ReadOnly = False
        Else
            txtNroComprobante.Properties.ReadOnly = True
        End If

    End Sub

    ''' <summary>
    ''' dif is the day count from now to expiry; for example expiry 15 days out gives the "Faltan
    ''' (15)" warning, 0 or less shows the expired text, and more than 20 hides the label.
    ''' </summary>
    Public Sub AlertaFechaVencimientoTimbrado(ByVal FechaVencimiento As Date)

        lblVencimiento.Visible = False

        Dim dif As Integer
        dif = DateDiff(DateInterval.Day, Now, FechaVencimiento)

        If dif <= 20 And dif > 0 Then
            lblVencimiento.Visible = True
            Timer2.Start()
            Timer2.Enabled = True
            Timer2.Interval = 1000
            lblVencimiento.Text = "ATENCION!!! Faltan (" & dif & ") dias para el venc. del timbrado"
        End If

        If dif <= 0 Then
            lblVencimiento.Visible = True
            Timer2.Start()
            Timer2.Enabled = True
            Timer2.Interval = 1000
            lblVencimiento.Text = "ATENCION!!! El timbrado ya esta vencido."
        End If


    End Sub

    ''' <summary>
    ''' For example Desde 1, Hasta 1001 and ProximoNumero 951 give Total 1000 and Resta 50, so 5%
    ''' and the warning blinks; ProximoNumero 501 gives 50% and no warning.
    ''' </summary>
    Public Sub AlertaNumeracion(ByVal Desde As Integer, ByVal Hasta As Integer, ByVal ProximoNumero As Integer)

        lblNumeracion.Visible = False

        Dim dRow As DataRow = Nothing
        Dim Porcentaje As Decimal
        Dim Total As Integer
        Dim Resta As Integer

        Total = Hasta - Desde
        Resta = Hasta - ProximoNumero

        txtResta.EditValue = Resta
        ' Integer "/" yields a Double; when Desde equals Hasta, Total is 0, and turning the
        ' Infinity or NaN result into Decimal raises an OverflowException.
        Porcentaje = (Resta / Total) * 100
        txtPorcentaje.Text = Porcentaje

        ' The warning appears only when 10% or less of the range is left.
        If Porcentaje > 10 Then
        Else
            lblNumeracion.Visible = True
            Timer1.Start()
            Timer1.Enabled = True
            Timer1.Interval = 1000
        End If


    End Sub

    ''' <summary>
    ''' Shows the timbrado's recent invoices; picking one copies its number into the box and reruns
    ''' the numbering alert against it.
    ''' </summary>
    Sub VerInformacionTimbrado()

        Dim frm As New frmTicketVentaVerUltimasFacturas
        frm.IDPuntoExpedicion = IDTimbrado
        frm.Factura = True
        FGMostrarFormulario(Me, frm, "Informacion del Timbrado", FormBorderStyle.None, FormStartPosition.CenterScreen, True, False, False, True)

        'Si selecciono algun comprobante entonces mostramos los numeros
        If frm.Procesado = False Then
            Exit Sub
        End If

        txtNroComprobante.EditValue = frm.Numero

        'Dibujar de nuevo
        AlertaNumeracion(txtDesde.EditValue, txtHasta.EditValue, txtNroComprobante.EditValue)

    End Sub

    ''' <summary>
    ''' Runs on every close, including a cancel, so the shown timbrado is always remembered.
    ''' </summary>
    Private Sub frmTicketVenta_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        GuardarInformacion()
    End Sub

    ''' <summary>
    ''' Finishes an electronic invoice the same way the printed path does, without calling Imprimir.
    ''' </summary>
    Private Sub asyncExecutor_DECompletado() Handles asyncExecutor.DECompletado
        'Guardar informacion
        CArchivoInicio.IniWrite(VGArchivoINI, Me.Name, "TIMBRADO", txtTimbrado.Text)
        CArchivoInicio.IniWrite(VGArchivoINI, Me.Name, "NUMERO", txtNroComprobante.Text)

        'Si esta conectado con pentaapi entonces enviamos
        If vgIDEntidad = 1 And False Then
            Dim CPentaAPI As New CPentaAPI
            CPentaAPI.IDTransaccion = IDTransaccionFactura
            CPentaAPI.Factura()
        End If

        'Lanzamos al evento de comprobante procesado se utilia en la clase llamadora PuntoExpedicion para actualizar la lista de facturas y cuadros informativos
        RaiseEvent Facturado()

        Me.Close()
    End Sub

    ' The sale is already saved when the document fails to go out: say so, then finish as when it goes.
    Private Sub asyncExecutor_DEError(_Mensaje As String) Handles asyncExecutor.DEError
        MessageBox.Show(_Mensaje, "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Error)
        asyncExecutor_DECompletado()
    End Sub

    ''' <summary>
    ''' All loading happens here, so the caller's properties must already be set.
    ''' </summary>
    Private Sub frmTicketVenta_Load(sender As Object, e As EventArgs) Handles Me.Load
        Inicializar()
    End Sub

    Private Sub txtTimbrado_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txtTimbrado.ButtonClick
        SeleccionarTimbrado()
    End Sub

    ''' <summary>
    ''' Clearing the client empties the contact fields so the previous client's data is not sent to
    ''' SpTicket.
    ''' </summary>
    Private Sub OcxCliente1_ClienteLimpiar() Handles OcxCliente1.ClienteLimpiar
        'Limpiamos
        txtTelefono.ResetText()
        txtDireccion.ResetText()
        txtEmail.ResetText()
    End Sub

    ''' <summary>
    ''' Copies the selected client's phone, address and email; the user's edits to these boxes are
    ''' what Facturar sends.
    ''' </summary>
    Private Sub OcxCliente1_ClienteSeleccionado(vIDCliente As Integer) Handles OcxCliente1.ClienteSeleccionado
        'Copiar Datos del cliente
        txtTelefono.EditValue = OcxCliente1.Cliente!Telefono
        txtDireccion.EditValue = OcxCliente1.Cliente!Direccion
        txtEmail.EditValue = OcxCliente1.Cliente!Email

    End Sub

    Private Sub btnAceptar_Click(sender As Object, e As EventArgs) Handles btnAceptar.Click
        Facturar()
    End Sub

    Private Sub btnCancelar_Click(sender As Object, e As EventArgs) Handles btnCancelar.Click
        Cancelar()
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        CambiarColorNumeracion()
    End Sub

    Private Sub Timer2_Tick(sender As Object, e As EventArgs) Handles Timer2.Tick
        CambiarColorVencimiento()
    End Sub

    ''' <summary>
    ''' Leaving the number box reruns the numbering alert with the typed number, which is editable
    ''' only for PREIMPRESO timbrados.
    ''' </summary>
    Private Sub txtNroComprobante_Leave(sender As Object, e As EventArgs) Handles txtNroComprobante.Leave
        AlertaNumeracion(txtDesde.EditValue, txtHasta.EditValue, txtNroComprobante.EditValue)
    End Sub

    Private Sub Panel1_Paint(sender As Object, e As PaintEventArgs) Handles Panel1.Paint

    End Sub

    Private Sub txtTimbrado_EditValueChanged(sender As Object, e As EventArgs) Handles txtTimbrado.EditValueChanged

    End Sub

    Private Sub btnConsultarTimbrado_Click(sender As Object, e As EventArgs) Handles btnConsultarTimbrado.Click
        VerInformacionTimbrado()
    End Sub

    Private Sub frmTicketVenta_TimbradoSeleccionado(vIDTimbrado As Integer, Timbrado As String) Handles Me.TimbradoSeleccionado

    End Sub
End Class
