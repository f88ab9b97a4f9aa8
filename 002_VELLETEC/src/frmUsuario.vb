''' <summary>
''' Maintains the users of the current entity (vgIDEntidad) in a grid-and-detail form. Loading fills
''' the grid from VUsuario and registers the edit controls, and each focused-row change reloads the
''' detail fields from the database. The button bar sets the vNuevo flag, which decides whether
''' Guardar sends an INS or an UPD operation to SpUsuario; deletes also go through Procesar. After a
''' successful save the grid is reloaded on the saved ID, and when Seleccionar is set the form also
''' marks Procesado and closes. A separate link resets the selected user's password through its own
''' procedure.
''' </summary>
Public Class frmUsuario

    'CLASES
    Dim CSistema As New CSistema


    'VARIABLES
    Dim vNuevo As Boolean
    ''' <summary>
    ''' Edit controls registered in CargarInformacion and handed to CSistema, both to initialise
    ''' them and to enable or disable them together with the button bar.
    ''' </summary>
    Dim vControles() As Control

    'PROPIEDADES
    Public Property Seleccionar As Boolean
    Public Property IDTipoProducto As Integer
    Public Property Procesado As Boolean

    ''' <summary>
    ''' Order matters here: CargarInformacion must fill vControles before InicializaControles and
    ''' EstablecerBotones use it, and the grid is formatted only after Listar has loaded it.
    ''' </summary>
    Sub Inicializar()

        vNuevo = False
        chkEstado.IsOn = True
        CargarInformacion()
        CSistema.InicializaControles(vControles)
        EstablecerBotones()
        dgv.Focus()
        CSistema.DataGridFormat(dgv, CSistema.NUMFormatoGrilla.ABM)

    End Sub

    Sub CargarInformacion()

        Dim Sql As String
        ' Starting from an empty array means a repeat call registers these seven controls from
        ' scratch.
        vControles = {}

        'CAJA     
        CSistema.CargaControl(vControles, txtID)
        CSistema.CargaControl(vControles, txtNombre)
        CSistema.CargaControl(vControles, txtEmail)
        CSistema.CargaControl(vControles, chkEstado)
        CSistema.CargaControl(vControles, cbxPerfil)
        CSistema.CargaControl(vControles, txtIdentificador)
        CSistema.CargaControl(vControles, txtUsuario)

        ' Only profiles of the current entity are offered, sorted by the second column,
        ' Descripcion.
        CSistema.SqlToComboBox(cbxPerfil, "Select ID, Descripcion From VPerfil Where IDEntidad=" & vgIDEntidad & " Order By 2", "", True)

        'GRILLA

        Listar()

    End Sub

    ''' <summary>
    ''' Runs on every focused-row change. It reads the focused row's ID, queries VUsuario again for
    ''' that ID within the entity, copies the fields into the controls and switches the buttons to
    ''' UPD. With no selected row it warns and resets the buttons to SIN. If the query returns no
    ''' row, the controls and buttons keep their previous state.
    ''' </summary>
    Sub ObtenerInformacion()

        If dgv.SelectedRowsCount = 0 Then
            MessageBox.Show("Seleccione un registro para continuar!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            EstablecerBotones(CSistema.NUMOperacionesABM.SIN)
            Exit Sub
        End If

        ' The ID is taken from the focused row, not from the selection collection that was checked
        ' above.
        Dim ID As Integer = dgv.GetRowCellValue(dgv.FocusedRowHandle, "ID")

        Dim dtRegistro As New DataTable
        dtRegistro = CSistema.ExecuteToDataTable("Select *  From VUsuario Where IDEntidad=" & vgIDEntidad & " And ID=" & ID, "", 30, True, True, True)

        If dtRegistro.Rows.Count > 0 Then

            Dim oRow As DataRow = dtRegistro.Rows(0)
            CSistema.CargarRowEnControl(oRow, "ID", txtID, False)
            CSistema.CargarRowEnControl(oRow, "Nombre", txtNombre, False)
            CSistema.CargarRowEnControl(oRow, "Usuario", txtUsuario, False)
            CSistema.CargarRowEnControl(oRow, "Email", txtEmail, False)
            CSistema.CargarRowEnControl(oRow, "Identificador", txtIdentificador, False)
            CSistema.CargarRowEnControl(oRow, "Estado", chkEstado, False)

            CSistema.CargarRowEnControl(oRow, "IDPerfil", cbxPerfil, False)
            EstablecerBotones(CSistema.NUMOperacionesABM.UPD)

        End If

    End Sub

    ''' <summary>
    ''' Reloads the whole grid on each call and shows only five columns, with Nombre taking the
    ''' spare width. A positive ID asks CSistema to position the grid on that record; the default 0
    ''' skips positioning.
    ''' </summary>
    Sub Listar(Optional ID As Integer = 0)

        CSistema.SqlToDataGrid(dgv, "Select * From VUsuario Where IDEntidad=" & vgIDEntidad & " Order By Nombre", "", 30, True)
        CSistema.DataGridColumnasVisibles(dgv, {"ID", "Nombre", "Usuario", "Identificador", "Perfil"})
        CSistema.DataGridColumnasBestFill(dgv, {"Nombre"})

        If ID > 0 Then CSistema.DataGridPosicionar(dgv, ID)

    End Sub

    ''' <summary>
    ''' Clears the edit fields. In new mode it proposes the next ID for the entity; otherwise it
    ''' reloads the grid on the highest existing ID, or 1 when the entity has no users.
    ''' </summary>
    Sub InicializarControles()

        CSistema.InicializaControles(vControles)

        txtNombre.ResetText()
        chkEstado.IsOn = True
        cbxPerfil.ResetText()
        txtEmail.ResetText()
        txtIdentificador.ResetText()
        txtUsuario.ResetText()

        If vNuevo = True Then
            ' IsNull covers an entity with no users: with a current maximum of 7 this proposes 8,
            ' and with no rows it proposes 1.
            txtID.Text = CInt(CSistema.ExecuteScalar("Select IsNull(Max(ID)+1, 1) From Usuario Where IDEntidad=" & vgIDEntidad & " ", "", 10, True, True))
        Else
            Listar(CSistema.ExecuteScalar("Select IsNull(Max(ID), 1) From Usuario Where IDEntidad=" & vgIDEntidad & " ", "", 10, True, True))
        End If

        txtIdentificador.Focus()

    End Sub

    ''' <summary>
    ''' Checks that Nombre and Usuario are not blank for every operation, including delete. For UPD
    ''' and DEL it also requires a selected row, and for DEL a confirmation whose default answer is
    ''' No. It then sends every field and the operation name to SpUsuario. If the procedure fails,
    ''' only its message is shown and the form state is unchanged.
    ''' </summary>
    Sub Procesar(Operacion As CSistema.NUMOperacionesABM)

        'VALIDAR
        'NOMBRE
        If (txtNombre.EditValue).Trim.Length = 0 Then
            MessageBox.Show("Debe ingresar un Nombre valido!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        'USUARIO
        If (txtUsuario.EditValue).Trim.Length = 0 Then
            MessageBox.Show("Debe ingresar un Usuario valido!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        ''COMBROBAR SI SE HA SELECCIONADO UN REGISTRO.
        If Operacion = CSistema.NUMOperacionesABM.UPD Or Operacion = CSistema.NUMOperacionesABM.DEL Then
            If dgv.SelectedRowsCount = 0 Then
                MessageBox.Show("Seleccione un registro!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            End If
        End If

        'SI INTENTA BORRAR
        If Operacion = CSistema.NUMOperacionesABM.DEL Then
            If MessageBox.Show("Atencion! Esto eliminara permanentemente el registro. Desea continuar?", "Eliminar", MessageBoxButtons.YesNo, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button2) = System.Windows.Forms.DialogResult.No Then
                Exit Sub
            End If
        End If

        'OBTENEMOS EL VALOR DE ID
        Dim ID As Integer = txtID.EditValue

        ''CONSTRUIMOS LOS PARAMETROS
        Dim vParam(-1) As SqlClient.SqlParameter
        ' Every value is passed typed as VarChar, including the numeric ID and the Boolean Estado.
        CSistema.SetSQLParameter(vParam, "@ID", ID, ParameterDirection.Input, 0, SqlDbType.VarChar)
        CSistema.SetSQLParameter(vParam, "@Nombre", txtNombre.EditValue.ToString, ParameterDirection.Input, 0, SqlDbType.VarChar)
        CSistema.SetSQLParameter(vParam, "@Usuario", txtUsuario.EditValue.ToString, ParameterDirection.Input, 0, SqlDbType.VarChar)
        CSistema.SetSQLParameter(vParam, "@IDPerfil", cbxPerfil.EditValue.ToString, ParameterDirection.Input, 0, SqlDbType.VarChar)
        CSistema.SetSQLParameter(vParam, "@Identificador", txtIdentificador.EditValue.ToString, ParameterDirection.Input, 0, SqlDbType.VarChar)
        CSistema.SetSQLParameter(vParam, "@Email", txtEmail.EditValue.ToString, ParameterDirection.Input, 0, SqlDbType.VarChar)
        CSistema.SetSQLParameter(vParam, "@Estado", chkEstado.IsOn, ParameterDirection.Input, 0, SqlDbType.VarChar)

        ' The enum member name is sent as text, for example "INS", "UPD" or "DEL".
        CSistema.SetSQLParameter(vParam, "@Operacion", Operacion.ToString, ParameterDirection.Input, 0, SqlDbType.VarChar)
        ' Output parameters: the procedure's message comes back in Mensaje, which holds up to 200
        ' characters.
        CSistema.SetSQLParameter(vParam, "@Mensaje", "", ParameterDirection.Output, 200, SqlDbType.VarChar)
        CSistema.SetSQLParameter(vParam, "@Procesado", "", ParameterDirection.Output, 0, SqlDbType.VarChar)

        ''PROCESAMOS
        Dim Mensaje As String = ""
        Dim Retorno As String = ""
        If CSistema.ExecuteStoreProcedure(vParam, "SpUsuario", False, False, Mensaje, Retorno, False, "") = False Then
            MessageBox.Show(Mensaje, "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        'CERRAR EL FORMULARIO
        IDTipoProducto = ID
        If Seleccionar = True Then
            Procesado = True
            Me.Close()
        End If

        Listar(ID)

        ' A confirmation is shown only for inserts; updates and deletes finish silently.
        If Operacion = CSistema.NUMOperacionesABM.INS Then
            MessageBox.Show("El usuario se ha creado correctamente", "Usuarios", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If

    End Sub


    Sub ReestablecerContraseña()

        If dgv.SelectedRowsCount = 0 Then
            MessageBox.Show("Seleccione correctamente un registro!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        'OBTENEMOS EL VALOR DE ID
        If MessageBox.Show("Realmente desea reestablecer la contraseña?", "Reestablecer", MessageBoxButtons.YesNo, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button2) = System.Windows.Forms.DialogResult.No Then
            Exit Sub
        End If

        Dim ID As Integer = txtID.EditValue

        ''CONSTRUIMOS LOS PARAMETROS
        Dim vParam(-1) As SqlClient.SqlParameter
        CSistema.SetSQLParameter(vParam, "@IDEntidad", vgIDEntidad, ParameterDirection.Input, 0, SqlDbType.VarChar)
        CSistema.SetSQLParameter(vParam, "@IDUsuarioCambio", ID, ParameterDirection.Input, 0, SqlDbType.VarChar)
        CSistema.SetSQLParameter(vParam, "@IDUsuario", vgIDUsuario, ParameterDirection.Input, 0, SqlDbType.VarChar)
        CSistema.SetSQLParameter(vParam, "@IDPerfil", vgIDPerfil, ParameterDirection.Input, 0, SqlDbType.VarChar)
        CSistema.SetSQLParameter(vParam, "@IDSucursal", vgIDSucursal, ParameterDirection.Input, 0, SqlDbType.VarChar)
        CSistema.SetSQLParameter(vParam, "@IDTerminal", vgIDTerminal, ParameterDirection.Input, 0, SqlDbType.VarChar)
        CSistema.SetSQLParameter(vParam, "@Mensaje", "", ParameterDirection.Output, 200, SqlDbType.VarChar)
        CSistema.SetSQLParameter(vParam, "@Procesado", "", ParameterDirection.Output, 0, SqlDbType.VarChar)

        ''PROCESAMOS
        Dim Mensaje As String = ""
        Dim Retorno As String = ""
        If CSistema.ExecuteStoreProcedure(vParam, "SpReestablecerContraseña", False, False, Mensaje, Retorno, False, "") = True Then
            EstablecerBotones()
            Listar(txtID.EditValue)
        Else
            MessageBox.Show(Mensaje, "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End If


    End Sub


    ''' <summary>
    ''' With no argument the buttons go to the SIN state. CSistema decides from the operation which
    ''' buttons and registered controls are enabled.
    ''' </summary>
    Sub EstablecerBotones(Optional Operacion As CSistema.NUMOperacionesABM = CSistema.NUMOperacionesABM.SIN)

        CSistema.ControlBotonesABM(Operacion, btnBotones, vControles)

    End Sub


    Private Sub frmUsuario_KeyUp(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyUp

        Select Case e.KeyCode
            Case Keys.Enter : CSistema.SelectNextControl(Me, e.KeyCode)
            Case Keys.Escape : Me.Close()
        End Select

    End Sub

    ''' <summary>
    ''' Actions are chosen by the button caption text, so a caption changed in the designer no
    ''' longer matches any case here.
    ''' </summary>
    Private Sub btnBotones_ButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.ButtonEventArgs) Handles btnBotones.ButtonClick

        Select Case e.Button.Properties.Caption

            Case "Nuevo"
                EstablecerBotones(CSistema.NUMOperacionesABM.INS)
                ' vNuevo is set before InicializarControles, because that method reads it to
                ' decide whether to propose a new ID.
                vNuevo = True
                InicializarControles()

            Case "Editar"
                EstablecerBotones(CSistema.NUMOperacionesABM.EDITAR)
                ' Clearing vNuevo makes the next Guardar send UPD for the loaded record.
                vNuevo = False
                txtNombre.Focus()
                txtNombre.SelectAll()

            Case "Guardar"
                If vNuevo = True Then
                    Procesar(CSistema.NUMOperacionesABM.INS)
                Else
                    Procesar(CSistema.NUMOperacionesABM.UPD)
                End If

            Case "Cancelar"
                EstablecerBotones(CSistema.NUMOperacionesABM.DEL)
                vNuevo = False
                ' Clearing the fields and then reloading the focused row discards unsaved edits.
                ' With vNuevo False, InicializarControles also reloads the grid before
                ' ObtenerInformacion reads it.
                InicializarControles()
                ObtenerInformacion()


            Case "Eliminar"
                EstablecerBotones(CSistema.NUMOperacionesABM.ConsultarUltimoRegistro)
                Procesar(CSistema.NUMOperacionesABM.DEL)

            Case "Salir"
                Me.Close()

        End Select
    End Sub

    Private Sub dgv_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles dgv.FocusedRowChanged
        ' Keeps the edit controls in step with the grid, so edits not yet saved are overwritten
        ' when focus moves to another row.
        ObtenerInformacion()
    End Sub

    Private Sub frmUsuario_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Inicializar()
    End Sub

    Private Sub lklReestablecerContraseña_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lklReestablecerContraseña.LinkClicked
        ReestablecerContraseña()
    End Sub


End Class
