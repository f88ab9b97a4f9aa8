''' <summary>
''' A maintenance form for personnel records of the current entity (vgIDEntidad). A grid lists rows
''' from VPersonal, and focusing a row loads that record into the edit controls. The button bar
''' drives new, edit, save, cancel and delete. Load calls Inicializar, which registers the edit
''' controls in vControles before the CSistema helpers reset them and set button states. Saves go
''' through the SpPersonal stored procedure with the operation name; on success the form resets,
''' relists the grid on the saved ID and reloads that record, while vNuevo decides whether Guardar
''' inserts or updates.
''' </summary>
Public Class frmPersonal

    'CLASES
    Dim CSistema As New CSistema

    'PROPIEDADES
    Dim vNuevo As Boolean
    ''' <summary>
    ''' Edit controls registered by CargarInformacion; CSistema uses this array to initialize them
    ''' and to enable or disable them together with the buttons.
    ''' </summary>
    Dim vControles() As Control
    Public Property IDPersonal As Integer

    'FUNCIONES
    Sub Inicializar()

        'Variables
        vNuevo = False

        chkEstado.IsOn = True

        'Funciones
        CargarInformacion()
        ' Must run after CargarInformacion, since it resets the controls in vControles and, with
        ' vNuevo False, relists the grid on the highest IDPersonal.
        InicializarControles()

        'Controles
        CSistema.InicializaControles(Me.vControles)

        'Botones
        EstablecerBotones(CSistema.NUMHabilitacionBotonesABM.INICIO)

        'Foco
        dgv.Focus()

        'Formato
        CSistema.DataGridFormat(dgv, CSistema.NUMFormatoGrilla.ABM)

    End Sub

    Sub CargarInformacion()

        'Controles
        ReDim vControles(-1)
        ' The array is emptied just above, so each call rebuilds it from these six controls; txtID
        ' is not registered.
        CSistema.CargaControl(vControles, txtCodigo)
        CSistema.CargaControl(vControles, txtNombres)
        CSistema.CargaControl(vControles, txtNroDocumento)
        CSistema.CargaControl(vControles, txtCelular)
        CSistema.CargaControl(vControles, txtDireccion)
        CSistema.CargaControl(vControles, chkEstado)

        'Lista
        Listar()


    End Sub

    Sub ObtenerInformacion()

        'Validar
        If dgv.SelectedRowsCount = 0 Then
            ' With no selected row there is nothing to load, so the buttons go back to their
            ' starting state.
            MessageBox.Show("Seleccione un registro para continuar!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Call EstablecerBotones(CSistema.NUMHabilitacionBotonesABM.INICIO)
            Exit Sub
        End If

        ' Only the ID is taken from the grid; the full record is fetched again from VPersonal,
        ' filtered by entity as well.
        Dim ID As Integer = dgv.GetRowCellValue(dgv.FocusedRowHandle, "ID")

        Dim dt As New DataTable
        dt = CSistema.ExecuteToDataTable("Select *  From VPersonal Where IDEntidad=" & vgIDEntidad & " And ID=" & ID, "", 30, True, True, True)

        ' If no row matches, nothing is loaded and the controls keep whatever values they already
        ' had.
        If dt.Rows.Count > 0 Then

            Dim oRow As DataRow = dt.Rows(0)

            'Informacion
            CSistema.CargarRowEnControl(oRow, "ID", txtID, False)
            CSistema.CargarRowEnControl(oRow, "Codigo", txtCodigo, False)
            CSistema.CargarRowEnControl(oRow, "Nombres", txtNombres, False)
            CSistema.CargarRowEnControl(oRow, "NroDocumento", txtNroDocumento, False)
            CSistema.CargarRowEnControl(oRow, "Celular", txtCelular, False)
            CSistema.CargarRowEnControl(oRow, "Direccion", txtDireccion, False)
            CSistema.CargarRowEnControl(oRow, "Estado", chkEstado, False)

            Call EstablecerBotones(CSistema.NUMOperacionesABM.UPD)

        End If

    End Sub

    Sub Listar(Optional ByVal ID As Integer = 0)

        CSistema.SqlToDataGrid(dgv, "Select * From VPersonal Where IDEntidad=" & vgIDEntidad & " Order By Nombres", "", 30, True)

        CSistema.DataGridColumnasVisibles(dgv, {"ID", "Codigo", "Nombres"})
        dgv.BestFitColumns()

        ' Zero, the default, skips positioning, so the grid stays where the reload leaves it.
        If ID <> 0 Then CSistema.DataGridPosicionar(dgv, ID)

    End Sub

    Sub InicializarControles()

        'Inicializamos
        CSistema.InicializaControles(vControles)

        txtCodigo.ResetText()
        txtNombres.ResetText()
        txtNroDocumento.ResetText()
        txtCelular.ResetText()
        txtDireccion.ResetText()
        chkEstado.IsOn = True

        ' A new record shows the next ID in txtID: the highest IDPersonal plus one, e.g. 14 gives
        ' 15, or 1 when the entity has no rows.
        If vNuevo = True Then
            txtID.Text = CInt(CSistema.ExecuteScalar("Select IsNull(Max(IDPersonal)+1, 1) From VPersonal Where IDEntidad=" & vgIDEntidad & " ", "", 10, True, True))
        Else
            ' Otherwise the grid is relisted and positioned on the highest existing IDPersonal, or
            ' on 1 when the entity has none.
            Listar(CSistema.ExecuteScalar("Select IsNull(Max(IDPersonal), 1) From VPersonal Where IDEntidad=" & vgIDEntidad & " ", "", 10, True, True))
        End If

        txtCodigo.Focus()

    End Sub

    Sub Procesar(ByVal Operacion As CSistema.NUMOperacionesABM)

        'Validar Input
        If txtNombres.EditValue.Trim.Length = 0 Then
            MessageBox.Show("Debe ingresar un Nombre valido!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        ' Update and delete act on the focused grid record, so a selected row is required for
        ' them.
        If Operacion = CSistema.NUMOperacionesABM.UPD Or Operacion = CSistema.NUMOperacionesABM.DEL Then
            If dgv.SelectedRowsCount = 0 Then
                MessageBox.Show("Seleccione un registro!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            End If
        End If

        If Operacion = CSistema.NUMOperacionesABM.DEL Then
            ' No is the default button, so pressing Enter on the prompt cancels the delete.
            If MessageBox.Show("Atencion! Esto eliminara permanentemente el registro. Desea continuar?", "Eliminar", MessageBoxButtons.YesNo, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.No Then
                Exit Sub
            End If
        End If

        Dim IDPersonal As Integer
        ' For an insert this is the ID computed in InicializarControles; for update or delete it
        ' is the one loaded by ObtenerInformacion.
        IDPersonal = txtID.EditValue
        'Procesar
        Dim param() As SqlClient.SqlParameter
        ReDim param(-1)

        CSistema.SetSQLParameter(param, "@IDPersonal", IDPersonal, ParameterDirection.Input, 0, SqlDbType.VarChar)
        CSistema.SetSQLParameter(param, "@Nombres", txtNombres.EditValue, ParameterDirection.Input)
        CSistema.SetSQLParameter(param, "@NroDocumento", txtNroDocumento.EditValue, ParameterDirection.Input)
        CSistema.SetSQLParameter(param, "@Celular", txtCelular.EditValue, ParameterDirection.Input)
        CSistema.SetSQLParameter(param, "@Direccion", txtDireccion.EditValue, ParameterDirection.Input)
        CSistema.SetSQLParameter(param, "@Codigo", txtCodigo.EditValue, ParameterDirection.Input)
        CSistema.SetSQLParameter(param, "@Estado", chkEstado.IsOn, ParameterDirection.Input, 0, SqlDbType.VarChar)
        CSistema.SetSQLParameter(param, "@Operacion", Operacion.ToString(), ParameterDirection.Input, 0, SqlDbType.VarChar)
        ' Output parameters: @Mensaje holds up to 200 characters of the procedure's reply and is
        ' what ExecuteStoreProcedure hands back in Mensaje.
        CSistema.SetSQLParameter(param, "@Mensaje", "", ParameterDirection.Output, 200, SqlDbType.VarChar)
        CSistema.SetSQLParameter(param, "@Procesado", "", ParameterDirection.Output, 0, SqlDbType.VarChar)

        Dim Mensaje As String = ""
        ' On failure the procedure's message is shown and the typed values stay in place so the
        ' user can correct them.
        If CSistema.ExecuteStoreProcedure(param, "SpPersonal", False, False, Mensaje, "", False, "") = False Then
            MessageBox.Show(Mensaje, "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        ' Exposes the last saved ID through the public property.
        Me.IDPersonal = IDPersonal

        'Foco
        vNuevo = False
        ' Order matters: reset the controls first, then relist positioned on the saved ID, then
        ' load that record back into the controls.
        InicializarControles()
        Listar(IDPersonal)
        ObtenerInformacion()

    End Sub

    Sub EstablecerBotones(ByVal Operacion As CSistema.NUMOperacionesABM)
        CSistema.ControlBotonesABM(Operacion, btnBotones, vControles)
    End Sub

    'EVENTOS
    Private Sub frmPersonal_KeyUp(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp

        ' Enter moves focus to the next control and Escape closes the form.
        Select Case e.KeyCode
            Case Keys.Enter
                CSistema.SelectNextControl(Me, e.KeyCode)
            Case Keys.Escape
                Me.Close()
        End Select

    End Sub

    Private Sub btnBotones_ButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.ButtonEventArgs) Handles btnBotones.ButtonClick

        ' Actions are chosen by caption text, so renaming a button caption stops its branch from
        ' running.
        Dim Cabecera As String = e.Button.Properties.Caption

        'Nuevo
        If Cabecera = "Nuevo" Then
            Call EstablecerBotones(CSistema.NUMOperacionesABM.INS)
            vNuevo = True
            InicializarControles()
        End If

        'Actualizar
        If Cabecera = "Editar" Then
            Call EstablecerBotones(CSistema.NUMHabilitacionBotonesABM.EDITAR)
            vNuevo = False
            txtNombres.Focus()
            txtNombres.SelectAll()
        End If

        'Guardar
        If Cabecera = "Guardar" Then
            ' vNuevo is set by Nuevo and cleared by Editar and Cancelar, so it decides between
            ' insert and update.
            If vNuevo = True Then
                Procesar(CSistema.NUMOperacionesABM.INS)
            Else
                Procesar(CSistema.NUMOperacionesABM.UPD)
            End If

        End If

        'Cancelar
        If Cabecera = "Cancelar" Then
            ' Cancel discards the edits by resetting the controls and reloading the focused
            ' record.
            Call EstablecerBotones(CSistema.NUMOperacionesABM.DEL)
            vNuevo = False
            Call InicializarControles()
            ObtenerInformacion()
        End If

        'Eliminar
        If Cabecera = "Eliminar" Then
            Call EstablecerBotones(CSistema.NUMHabilitacionBotonesABM.ELIMINAR)
            ' Procesar still asks for confirmation before the delete is sent.
            Procesar(CSistema.NUMOperacionesABM.DEL)
        End If

        If Cabecera = "Salir" Then
            Me.Close()
        End If

    End Sub

    ''' <summary>
    ''' Each change of focused row reloads the controls, so moving through the grid replaces any
    ''' unsaved edits.
    ''' </summary>
    Private Sub dgv_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles dgv.FocusedRowChanged
        ObtenerInformacion()
    End Sub

    Private Sub frmPersonal_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Inicializar()
    End Sub
End Class
