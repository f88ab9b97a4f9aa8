''' <summary>
''' Records income or expense movements tied to a cash transaction (IDTransaccionCaja), lets the
''' user browse saved movements by number, and inserts, updates or voids them through the
''' SpMovimientoCaja procedure. Load runs Inicializar, which resolves IDOperacion, registers the
''' editable controls, fills the voucher-type combo and opens a blank record with Nuevo. Navegar
''' turns the number in txtNro into an IDTransaccion, and CargarOperacion copies that row into the
''' controls. Guardar builds the procedure call from the controls, then either restarts with Nuevo
''' or reloads the saved row. The vNuevo flag is set by Nuevo and cleared by Cancelar and
''' CargarOperacion; it decides whether saving inserts or updates and what Escape does.
''' </summary>
Public Class frmMovimientoCaja

    'CLASES
    Dim CSistema As New CSistema
    Dim CMultiHilo As New CMHilo

    'PROPIEDADES
    Public Property IDTransaccionCaja As Integer
    Public Property IDTransaccion As Integer
    ''' <summary>
    ''' Must be resolved before CargarInformacion, because the voucher-type query filters on it.
    ''' </summary>
    Public Property IDOperacion As Integer

    'VARIABLES
    Dim vControles() As Control
    ''' <summary>
    ''' True while an unsaved record is being entered.
    ''' </summary>
    Dim vNuevo As Boolean

    ''' <summary>
    ''' Consumed by Navegar; Actual reloads the number typed in txtNro, and the others move relative
    ''' to it or to the ends.
    ''' </summary>
    Public Enum ENUMNavegar
        Actual = 0
        Primero = 1
        Anterior = 2
        Siguiente = 3
        Ultimo = 4
    End Enum

    ''' <summary>
    ''' Order matters: IDOperacion feeds the combo query in CargarInformacion, and Nuevo needs the
    ''' control list and combo already filled.
    ''' </summary>
    Sub Inicializar()

        'GENERAL
        Me.KeyPreview = True

        'BOTON ENTER , PREDETERMINADO
        Me.AcceptButton = New Button

        vNuevo = True

        'OBTENEMOS INFORMACION DE IDOPERACION
        IDOperacion = CSistema.ObtenerIDOperacion(Me.Name, "MOVIMIENTO CAJA", "MCJA")

        'CARGAMOS INFORMACION
        CargarInformacion()

        'NUEVO
        Nuevo()

        Me.ActiveControl = cbxTipoComprobante
        cbxTipoComprobante.Focus()

    End Sub

    ''' <summary>
    ''' Resets the entry fields to defaults (today, expense, empty texts, total 0); txtNro is left
    ''' alone because Nuevo and CargarOperacion set it.
    ''' </summary>
    Sub InicializarControles()

        'GENERAL
        txtFecha.EditValue = Now
        rdbEgreso.Checked = True

        txtComprobante.EditValue = ""
        txtEntregadoRecibido.EditValue = ""
        txtObservacion.EditValue = ""

        txtTotal.EditValue = 0

    End Sub

    Public Sub CargarInformacion()

        'INICIALIZAR CONTROLES
        ReDim vControles(-1)

        'CABECERA
        CSistema.CargaControl(vControles, rdbIngreso)
        CSistema.CargaControl(vControles, rdbEgreso)
        CSistema.CargaControl(vControles, cbxTipoComprobante)
        CSistema.CargaControl(vControles, txtComprobante)
        CSistema.CargaControl(vControles, txtEntregadoRecibido)
        CSistema.CargaControl(vControles, txtObservacion)
        CSistema.CargaControl(vControles, txtTotal)

        'TIPO COMPROBANTE
        CSistema.SqlToComboBox(cbxTipoComprobante, "Select ID, Codigo From VTipoComprobante Where IDEntidad=" & vgIDEntidad & " And IDOperacion=" & IDOperacion)
        ' Selects the first voucher type when the load leaves nothing selected.
        If cbxTipoComprobante.ItemIndex = -1 Then
            cbxTipoComprobante.ItemIndex = 0
        End If


        'COLOCAMOS PROPIEDADES EN COMUN DEL COMPORTAMIENTO
        'GENERAL
        CSistema.EstablecerComprotamientoControles(vControles)

    End Sub

    ''' <summary>
    ''' Next number is the highest Numero for this entity, branch and terminal plus one, or 1 when
    ''' none exist; with movements up to 7 the new one gets 8.
    ''' </summary>
    Sub Nuevo()

        'HABILITAR
        EstablecerBotones(CSistema.NUMHabilitacionBotonesRegistros.NUEVO)

        'CODIGO
        txtNro.EditValue = CSistema.ExecuteScalar("Select IsNull((Select Max(Numero) + 1 From VMovimientoCaja Where IDEntidad=" & vgIDEntidad & " And IDSucursal=" & vgIDSucursal & " And IDTerminal=" & vgIDTerminal & "), 1) ")

        lblRegistro.Visible = False
        lblRegistroAnulacion.Visible = False
        lblAnulado.Visible = False
        vNuevo = True
        InicializarControles()

        'FOCUS
        rdbEgreso.Focus()

    End Sub

    ''' <summary>
    ''' Leaves new-record mode and shows the highest-numbered movement; if there is none, Navegar
    ''' changes nothing and the fields keep whatever was typed.
    ''' </summary>
    Sub Cancelar()

        'HABILITAR
        EstablecerBotones(CSistema.NUMHabilitacionBotonesRegistros.CANCELAR)

        vNuevo = False
        Navegar(ENUMNavegar.Ultimo)

    End Sub

    ''' <summary>
    ''' Builds one Exec statement from the controls and reads back a single row with Procesado,
    ''' Mensaje and IDTransaccion; voiding asks for confirmation first.
    ''' </summary>
    Sub Guardar(ByVal Operacion As CSistema.NUMOperacionesRegistro)

        'ANULAR
        If Operacion = CSistema.NUMOperacionesRegistro.ANULAR Then
            If MessageBox.Show("Desea anular el registro?", "Anular", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.No Then
                Exit Sub
            End If
        End If

        'PROCESAR
        Dim SQL As String = "Exec SpMovimientoCaja "

        'CABECERA
        CSistema.ConcatenarParametro(SQL, "@Numero", CSistema.FormatoNumeroBaseDatos(txtNro.EditValue, decimales:=False))
        CSistema.ConcatenarParametro(SQL, "@IDTransaccion", IDTransaccion)
        CSistema.ConcatenarParametro(SQL, "@Fecha", CSistema.FormatoFechaBaseDatos(txtFecha.EditValue, True, False))
        CSistema.ConcatenarParametro(SQL, "@IDTipoComprobante", cbxTipoComprobante.EditValue)
        CSistema.ConcatenarParametro(SQL, "@Comprobante", txtComprobante.EditValue)
        CSistema.ConcatenarParametro(SQL, "@Egreso", rdbEgreso.Checked)
        CSistema.ConcatenarParametro(SQL, "@Ingreso", rdbIngreso.Checked)
        CSistema.ConcatenarParametro(SQL, "@EntregadoRecibido", txtEntregadoRecibido.EditValue)
        CSistema.ConcatenarParametro(SQL, "@Observacion", txtObservacion.EditValue)


        CSistema.ConcatenarParametro(SQL, "@Total", CSistema.FormatoMonedaBaseDatos(txtTotal.EditValue, True))
        ' Sent as False for every operation, including ANULAR; only @Operacion differs between
        ' them.
        CSistema.ConcatenarParametro(SQL, "@Anulado", "False")
        CSistema.ConcatenarParametro(SQL, "@IDTransaccionCaja", IDTransaccionCaja)
        ' Sends the enum member name, such as INS, UPD or ANULAR.
        CSistema.ConcatenarParametro(SQL, "@Operacion", Operacion.ToString)
        CSistema.ConcatenarParametro(SQL, "@IDOperacion", IDOperacion)
        CSistema.ConcatenarParametro(SQL, "@IDUsuario", vgIDUsuario)
        CSistema.ConcatenarParametro(SQL, "@IDSucursal", vgIDSucursal)
        CSistema.ConcatenarParametro(SQL, "@IDDeposito", vgIDDeposito)
        CSistema.ConcatenarParametro(SQL, "@IDTerminal", vgIDTerminal)

        Dim oRow As DataRow = Nothing
        ' When the call fails the method returns without a message of its own.
        If CSistema.ExecuteToDataTable(oRow, SQL, , ) = False Then
            Exit Sub
        End If

        'VERIFICAR SI LA TRANSACCION FUE SATISFACTORIA
        If CBool(oRow.Item("Procesado")) = False Then

            MessageBox.Show(oRow.Item("Mensaje").ToString, "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Error)

        Else

            'OBTENEMOS EL ID DE LA TRANSACCION OBTENIDA
            IDTransaccion = oRow("IDTransaccion")

            If Operacion = CSistema.NUMOperacionesRegistro.INS Then

                ' Button2 is No, so pressing Enter on this prompt closes the form; Yes starts
                ' another new record.
                If MessageBox.Show(oRow("Mensaje").ToString & ". Desea generar otro documento?", "Informe", MessageBoxButtons.YesNo, MessageBoxIcon.Information, MessageBoxDefaultButton.Button2) = vbNo Then
                    Me.Close()
                    Exit Sub
                End If

                'REINICIALIZAR
                Nuevo()

            Else

                ' Updates and voids reload the row so labels such as the void banner reflect the
                ' saved state.
                CargarOperacion(IDTransaccion)

            End If

        End If

    End Sub

    Sub Administrar()

    End Sub

    Sub Imprimir()

    End Sub

    ''' <summary>
    ''' Each case asks for one IDTransaccion within the current cash transaction, ordered by Numero;
    ''' IsNull turns no match into 0. With txtNro at 5, Anterior takes the largest Numero below 5,
    ''' e.g. 4. Val reads the leading digits, so an empty box counts as 0.
    ''' </summary>
    Sub Navegar(ByVal IrA As ENUMNavegar)

        Dim IDTransaccionAnterior As Integer = IDTransaccion

        Select Case IrA

            Case ENUMNavegar.Actual

                IDTransaccion = CSistema.ExecuteScalar("Select IsNull((Select Top(1) IDTransaccion From VMovimientoCaja Where IDEntidad=" & vgIDEntidad & " And IDTransaccionCaja=" & IDTransaccionCaja & " And Numero=" & Val(CStr(txtNro.EditValue)) & " Order By Numero), 0)")

            Case ENUMNavegar.Primero

                IDTransaccion = CSistema.ExecuteScalar("Select IsNull((Select Top(1) IDTransaccion From VMovimientoCaja Where IDEntidad=" & vgIDEntidad & " And IDTransaccionCaja=" & IDTransaccionCaja & " Order By Numero), 0)")

            Case ENUMNavegar.Anterior

                IDTransaccion = CSistema.ExecuteScalar("Select IsNull((Select Top(1) IDTransaccion From VMovimientoCaja Where IDEntidad=" & vgIDEntidad & " And IDTransaccionCaja=" & IDTransaccionCaja & " And Numero<" & Val(CStr(txtNro.EditValue)) & " Order By Numero Desc), 0)")

            Case ENUMNavegar.Siguiente

                IDTransaccion = CSistema.ExecuteScalar("Select IsNull((Select Top(1) IDTransaccion From VMovimientoCaja Where IDEntidad=" & vgIDEntidad & " And IDTransaccionCaja=" & IDTransaccionCaja & " And Numero>" & Val(CStr(txtNro.EditValue)) & " Order By Numero Asc), 0)")

            Case ENUMNavegar.Ultimo

                IDTransaccion = CSistema.ExecuteScalar("Select IsNull((Select Top(1) IDTransaccion From VMovimientoCaja Where IDEntidad=" & vgIDEntidad & " And IDTransaccionCaja=" & IDTransaccionCaja & " Order By Numero Desc), 0)")

        End Select

        ' No match keeps the previous record on screen and restores its ID.
        If IDTransaccion = 0 Then
            IDTransaccion = IDTransaccionAnterior
            Exit Sub
        End If

        CargarOperacion(IDTransaccion)

    End Sub

    ''' <summary>
    ''' The parameter shadows the IDTransaccion property, so assignments inside this method change
    ''' only the local value.
    ''' </summary>
    Sub CargarOperacion(Optional ByVal IDTransaccion As Integer = 0)

        Dim Datos As DataTable
        Dim Consulta As String = ""

        ' Clearing first means a lookup that finds nothing leaves blank fields, not the previous
        ' record's.
        InicializarControles()

        'Listamos
        If IDTransaccion > 0 Then
            Consulta = "Select * From VMovimientoCaja Where IDEntidad=" & vgIDEntidad & " And IDTransaccion=" & IDTransaccion
        Else
            Consulta = "Select * From VMovimientoCaja Where IDEntidad=" & vgIDEntidad & " And IDTransaccionCaja=" & IDTransaccionCaja & " And Numero=" & Val(CStr(txtNro.EditValue))
        End If


        Datos = CSistema.ExecuteToDataTable(Consulta)

        ' A failed query exits silently after the fields were cleared.
        If Datos Is Nothing Then
            Exit Sub
        End If

        If Datos.Rows.Count = 0 Then
            MessageBox.Show("No se encontraron registros", "Atención", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        Dim oRow As DataRow = Datos.Rows(0)

        'Obtenemos el id de la operacion
        IDTransaccion = oRow("IDTransaccion")


        'Cabecera
        CSistema.CargarRowEnControl(oRow, "Numero", txtNro, False)

        CSistema.CargarRowEnControl(oRow, "Fecha", txtFecha)
        CSistema.CargarRowEnControl(oRow, "Ingreso", rdbIngreso)
        CSistema.CargarRowEnControl(oRow, "Egreso", rdbEgreso)
        CSistema.CargarRowEnControl(oRow, "IDTipoComprobante", cbxTipoComprobante)
        CSistema.CargarRowEnControl(oRow, "NroComprobante", txtComprobante)
        CSistema.CargarRowEnControl(oRow, "EntregadoRecibido", txtEntregadoRecibido)
        CSistema.CargarRowEnControl(oRow, "Observacion", txtObservacion)
        CSistema.CargarRowEnControl(oRow, "Total", txtTotal)

        'Registro
        lblRegistro.Text = "Registro: " & oRow("Usuario") & " - " & CDate(oRow("FechaTransaccion")).ToShortDateString & " " & CDate(oRow("FechaTransaccion")).ToShortTimeString
        lblRegistro.Visible = True

        'Anulacion
        If CBool(oRow("Anulado")) = True Then
            lblRegistroAnulacion.Text = "Anulado: " & oRow("UsuarioAnulado") & " - " & CDate(oRow("FechaAnulado")).ToShortDateString & " " & CDate(oRow("FechaAnulado")).ToShortTimeString
            lblRegistroAnulacion.Visible = True
            lblAnulado.Visible = True
        Else
            lblRegistroAnulacion.Visible = False
            lblAnulado.Visible = False
        End If

        EstablecerBotones(CSistema.NUMHabilitacionBotonesRegistros.BUSQUEDA)

        vNuevo = False

        ' Puts the cursor in txtNro so its navigation keys work at once.
        txtNro.Focus()
        txtNro.SelectAll()

    End Sub

    Sub ManejarTecla(ByVal e As KeyEventArgs)

    End Sub

    ''' <summary>
    ''' Throwaway buttons fill the helper's slots for buttons this form does not have.
    ''' </summary>
    Sub EstablecerBotones(ByVal Operacion As CSistema.NUMHabilitacionBotonesRegistros)
        CSistema.ControlBotonesRegistro(Operacion, btnNuevo, New DevExpress.XtraEditors.SimpleButton, btnCancelar, btnAnular, btnImprimir, New DevExpress.XtraEditors.SimpleButton, New DevExpress.XtraEditors.SimpleButton, vControles, New DevExpress.XtraEditors.SimpleButton, Nothing)
    End Sub

    Public Sub AdministrarTipoComprobante()
        Dim frm As New frmTipoComprobante
        ' The combo is reloaded after FGMostrarFormulario returns, so types added there become
        ' selectable.
        FGMostrarFormulario(Me, frm, "Tipos de Comprobantes", Windows.Forms.FormBorderStyle.FixedToolWindow, Windows.Forms.FormStartPosition.CenterScreen, True)

        CSistema.SqlToComboBox(cbxTipoComprobante, "Select ID, Codigo From VTipoComprobante Where IDEntidad=" & vgIDEntidad & " And IDOperacion=" & IDOperacion)
    End Sub

    ''' <summary>
    ''' KeyPreview makes this fire for keys pressed in any child control; it is skipped while txtNro
    ''' has focus so txtNro_KeyUp alone handles those keys. F8 saves only a new record; Escape
    ''' cancels a new record or closes the form.
    ''' </summary>
    Private Sub frmMovimientoCaja_KeyUp(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp

        'GENERAL
        If txtNro.Focused = True Then
            Exit Sub
        End If

        Select Case e.KeyCode

            Case Keys.Enter

            Case Keys.F2
                txtNro.Focus()

            Case Keys.F8

                If vNuevo = True Then
                    Guardar(CSistema.NUMOperacionesRegistro.INS)
                End If

            Case Keys.Escape
                If vNuevo = True Then
                    Cancelar()
                Else
                    Me.Close()
                End If

            Case Keys.I
                If My.Computer.Keyboard.CtrlKeyDown = True Then
                    Imprimir()
                End If

            Case Keys.A
                If My.Computer.Keyboard.CtrlKeyDown = True Then
                    Guardar(CSistema.NUMOperacionesRegistro.ANULAR)
                End If

        End Select

    End Sub

    Private Sub frmMovimientoCaja_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Inicializar()

    End Sub

    Private Sub btnMovimientoCaja_Click(sender As System.Object, e As System.EventArgs) Handles btnMovimientoCaja.Click
        Administrar()
    End Sub


    ''' <summary>
    ''' Down goes to the lower number and Up to the higher one; the keypad plus key starts a new
    ''' record.
    ''' </summary>
    Private Sub txtNro_KeyUp(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles txtNro.KeyUp

        Select Case e.KeyCode

            Case Keys.Enter
                Navegar(ENUMNavegar.Actual)

            Case Keys.Home
                Navegar(ENUMNavegar.Primero)

            Case Keys.Down
                Navegar(ENUMNavegar.Anterior)

            Case Keys.Up
                Navegar(ENUMNavegar.Siguiente)

            Case Keys.End
                Navegar(ENUMNavegar.Ultimo)

            Case Keys.Add
                Nuevo()

        End Select

    End Sub

    Private Sub btnAnterior_Click(sender As System.Object, e As System.EventArgs) Handles btnAnterior.Click
        Navegar(ENUMNavegar.Anterior)
    End Sub

    Private Sub btnSiguiente_Click(sender As System.Object, e As System.EventArgs) Handles btnSiguiente.Click
        Navegar(ENUMNavegar.Siguiente)
    End Sub

    Private Sub btnUltimo_Click(sender As System.Object, e As System.EventArgs) Handles btnUltimo.Click
        Navegar(ENUMNavegar.Ultimo)
    End Sub

    Private Sub btnNuevo_Click(sender As System.Object, e As System.EventArgs) Handles btnNuevo.Click
        Nuevo()
    End Sub

    Private Sub btnCancelar_Click(sender As System.Object, e As System.EventArgs) Handles btnCancelar.Click
        Cancelar()
    End Sub

    Private Sub btnImprimir_Click(sender As System.Object, e As System.EventArgs) Handles btnImprimir.Click
        Imprimir()
    End Sub

    Private Sub btnAnular_Click(sender As System.Object, e As System.EventArgs) Handles btnAnular.Click
        Guardar(CSistema.NUMOperacionesRegistro.ANULAR)
    End Sub

    Private Sub HyperLinkEdit1_Click(sender As Object, e As EventArgs) Handles HyperLinkEdit1.Click
        AdministrarTipoComprobante()
    End Sub

    Private Sub txtComprobante_GotFocus(sender As Object, e As System.EventArgs) Handles txtComprobante.GotFocus
        ' An empty voucher number defaults to the movement number, so new movement 8 gets voucher
        ' 8.
        If txtComprobante.EditValue = Nothing Then
            txtComprobante.EditValue = txtNro.EditValue
        End If
    End Sub

    Private Sub txtTotal_KeyUp(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles txtTotal.KeyUp
        If e.KeyCode = Keys.Enter Then
        End If
    End Sub

    Private Sub btnGuardar_Click(sender As System.Object, e As System.EventArgs) Handles btnGuardar.Click
        ' The same button inserts a new record or updates the loaded one, depending on vNuevo.
        If vNuevo = True Then
            Guardar(CSistema.NUMOperacionesRegistro.INS)
        Else
            Guardar(CSistema.NUMOperacionesRegistro.UPD)
        End If
    End Sub

    Private Sub btnSalir_Click(sender As System.Object, e As System.EventArgs) Handles btnSalir.Click
        Me.Close()
    End Sub
End Class
