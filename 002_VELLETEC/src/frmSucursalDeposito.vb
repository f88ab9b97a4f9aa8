''' <summary>
''' Maintains two master lists on one form: branches (Sucursal) and deposits, each with a grid, a
''' detail panel and a button bar for new, edit, save, cancel and delete. Both halves follow the
''' same path: loading registers the editable controls in an array, fills the grid from a view
''' filtered by vgIDEntidad, and each focus change in the grid reloads that record into the
''' controls. Saving sends the controls as parameters to a stored procedure together with the
''' operation name, then refreshes the grid. A per-half flag decides whether a save inserts or
''' updates. The deposit half picks its branch from a combo filled from the same branch view.
''' </summary>
Public Class frmSucursalDeposito

    'CLASES
    Dim CSistema As New CSistema

    'PROPIEDADES
    Public Property CadenaConexion As String

    'SUCURSAL
    Dim vSucursalNuevo As Boolean
    ''' <summary>
    ''' Controls handed to the CSistema helpers as one group for the branch half; it is empty until
    ''' CargarInformacionSucursal fills it.
    ''' </summary>
    Dim vControlesSucursal() As Control

    ''' <summary>
    ''' The order matters: CargarInformacionSucursal must fill vControlesSucursal before
    ''' InicializaControles and the button helper receive it, or they get an empty group.
    ''' </summary>
    Sub InicializarSucursal()

        'Bandera
        vSucursalNuevo = False

        'Establecemos el estado predeterminado
        chkEstado.IsOn = True

        'Cargamos la informacion inicial
        CargarInformacionSucursal()

        'Inicializamos
        CSistema.InicializaControles(vControlesSucursal)

        'Botones
        EstablecerBotonesSucursal(CSistema.NUMHabilitacionBotonesABM.INICIO)

        'Foco
        dgvSucursal.Focus()

    End Sub

    Sub CargarInformacionSucursal()

        'Controles
        ReDim vControlesSucursal(-1)
        ' The ReDim above leaves a zero-length array, so each load rebuilds the group from scratch
        ' instead of adding the same controls again; txtSucursalID is left out of the group.
        CSistema.CargaControl(vControlesSucursal, txtSucursalDescripcion)
        CSistema.CargaControl(vControlesSucursal, txtSucursalCodigo)
        CSistema.CargaControl(vControlesSucursal, txtSucursalDireccion)
        CSistema.CargaControl(vControlesSucursal, txtSucursalTelefono)
        CSistema.CargaControl(vControlesSucursal, txtSucursalReferencia)
        CSistema.CargaControl(vControlesSucursal, chkEstado)

        'Grid
        ListarSucursales(0)

    End Sub

    ''' <summary>
    ''' Re-reads the full record from VSucursal by entity and ID rather than trusting the grid's
    ''' cells, then fills the detail controls and switches the buttons to the update state.
    ''' </summary>
    Sub ObtenerInformacionSucursal()

        ' With no selected row it warns and returns the buttons to their initial state, leaving
        ' the controls untouched.
        If dgvSucursal.SelectedRowsCount = 0 Then
            MessageBox.Show("Seleccione un registro para continuar!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            EstablecerBotonesSucursal(CSistema.NUMHabilitacionBotonesABM.INICIO)
            Exit Sub
        End If

        ' ID is read from the focused row's ID column; that column is in the grid's data but is
        ' not among the visible columns.
        Dim ID As Integer = dgvSucursal.GetRowCellValue(dgvSucursal.FocusedRowHandle, "ID")
        Dim dt As New DataTable
        dt = CSistema.ExecuteToDataTable("Select * " & _
                                " From VSucursal " & _
                                "Where IDEntidad=" & vgIDEntidad & " And ID=" & ID, CadenaConexion, 30, True, True, True)
        ' An empty result leaves the previous values and button state in place.
        If dt.Rows.Count > 0 Then
            Dim oRow As DataRow = dt.Rows(0)

            CSistema.CargarRowEnControl(oRow, "ID", txtSucursalID, False)
            CSistema.CargarRowEnControl(oRow, "Descripcion", txtSucursalDescripcion, False)
            CSistema.CargarRowEnControl(oRow, "Codigo", txtSucursalCodigo, False)
            CSistema.CargarRowEnControl(oRow, "Direccion", txtSucursalDireccion, False)
            CSistema.CargarRowEnControl(oRow, "Telefono", txtSucursalTelefono, False)
            CSistema.CargarRowEnControl(oRow, "Referencia", txtSucursalReferencia, False)
            CSistema.CargarRowEnControl(oRow, "Estado", chkEstado, False)

            'Botones
            EstablecerBotonesSucursal(CSistema.NUMOperacionesABM.UPD)

        End If

    End Sub

    Sub ListarSucursales(Optional ByVal IDSucursal As Integer = 0)

        ' Loads every branch of the current entity, sorted by Descripcion, then keeps Codigo,
        ' Descripcion and Referencia as the visible columns.
        CSistema.SqlToDataGrid(dgvSucursal, "Select * From VSucursal Where IDEntidad=" & vgIDEntidad & " Order By Descripcion", CadenaConexion, 30, True)

        'Formato
        CSistema.DataGridColumnasVisibles(dgvSucursal, {"Codigo", "Descripcion", "Referencia"})

    End Sub

    ''' <summary>
    ''' Clears the branch inputs and sets the default state to active; the branch of the If depends
    ''' on vSucursalNuevo, so callers must set that flag first.
    ''' </summary>
    Sub InicializarControlesSucursal()

        'Funciones
        CSistema.InicializaControles(vControlesSucursal)
        txtSucursalDescripcion.ResetText()
        txtSucursalCodigo.ResetText()
        txtSucursalDireccion.ResetText()
        txtSucursalTelefono.ResetText()
        txtSucursalReferencia.ResetText()
        chkEstado.IsOn = True

        'ID
        If vSucursalNuevo = True Then
            ' Proposes the next ID as the current maximum plus one for this entity; with IDs up to
            ' 7 it shows 8, and with no rows IsNull yields 1.
            txtSucursalID.Text = CInt(CSistema.ExecuteScalar("Select IsNull(Max(ID)+1, 1) From Sucursal Where IDEntidad=" & vgIDEntidad & " ", CadenaConexion, 10, True, True))
        Else
            ' Outside new mode no ID is proposed; the grid is reloaded instead.
            ListarSucursales(CSistema.ExecuteScalar("Select IsNull(Max(ID), 1) From Sucursal Where IDEntidad=" & vgIDEntidad & " ", CadenaConexion, 10, True, True))
        End If

        'Foco
        txtSucursalCodigo.Focus()

    End Sub

    ''' <summary>
    ''' Validates first, then builds parameters and calls SpSucursal; every failed check shows a
    ''' warning and returns before anything reaches the database.
    ''' </summary>
    Sub ProcesarSucursal(ByVal Operacion As CSistema.NUMOperacionesABM)

        'Validar
        'Descripcion
        If txtSucursalDescripcion.EditValue.Trim.Length = 0 Then
            MessageBox.Show("Debe ingresar una descripcion valida!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        'Codigo
        If txtSucursalCodigo.EditValue.Trim.Length = 0 Then
            MessageBox.Show("Debe ingresar un codigo valido!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        'Si no esta seleccionado ningun registro
        If Operacion = CSistema.NUMOperacionesABM.UPD Or Operacion = CSistema.NUMOperacionesABM.DEL Then
            ' Update and delete act on the record loaded from the grid, so they are refused when
            ' no row is selected.
            If dgvSucursal.SelectedRowsCount = 0 Then
                MessageBox.Show("Seleccione un registro!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            End If
        End If

        'Consultar
        If Operacion = CSistema.NUMOperacionesABM.DEL Then

            ' Button2 is the default, so pressing Enter answers No and cancels the delete.
            If MessageBox.Show("Atencion! Esto eliminara permanentemente el registro. Desea continuar?", "Eliminar", MessageBoxButtons.YesNo, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.No Then
                Exit Sub
            End If

        End If

        'Parametros
        Dim vID As Integer = txtSucursalID.EditValue
        ' Starts as a zero-length array that each SetSQLParameter call extends.
        Dim param(-1) As SqlClient.SqlParameter

        CSistema.SetSQLParameter(param, "@IDEntidad", vgIDEntidad, ParameterDirection.Input, 0, SqlDbType.VarChar)
        ' The ID sent is whatever the ID box holds: the proposed next ID on insert, or the loaded
        ' record's ID on update and delete.
        CSistema.SetSQLParameter(param, "@ID", vID, ParameterDirection.Input, 0, SqlDbType.VarChar)
        CSistema.SetSQLParameter(param, "@Descripcion", txtSucursalDescripcion.EditValue, ParameterDirection.Input)
        CSistema.SetSQLParameter(param, "@Codigo", txtSucursalCodigo.EditValue, ParameterDirection.Input)
        CSistema.SetSQLParameter(param, "@Direccion", txtSucursalDireccion.EditValue, ParameterDirection.Input)
        CSistema.SetSQLParameter(param, "@Telefono", txtSucursalTelefono.EditValue, ParameterDirection.Input)
        CSistema.SetSQLParameter(param, "@Referencia", txtSucursalReferencia.EditValue, ParameterDirection.Input)
        CSistema.SetSQLParameter(param, "@Estado", chkEstado.IsOn, ParameterDirection.Input, 0, SqlDbType.VarChar)
        ' The enum member name, such as INS, UPD or DEL, is sent as text.
        CSistema.SetSQLParameter(param, "@Operacion", Operacion.ToString, ParameterDirection.Input, 0, SqlDbType.VarChar)
        ' @Mensaje is an output of up to 200 characters.
        CSistema.SetSQLParameter(param, "@Mensaje", "", ParameterDirection.Output, 200, SqlDbType.VarChar)
        CSistema.SetSQLParameter(param, "@Procesado", "", ParameterDirection.Output, 0, SqlDbType.VarChar)

        'Respuesta
        Dim MensajeRetorno As String = ""
        'Ejecutar
        If CSistema.ExecuteStoreProcedure(param, "SpSucursal", False, False, MensajeRetorno, "", True, CadenaConexion) = False Then
            ' On failure the text returned through MensajeRetorno is shown and the method returns
            ' before the button reset, so the form stays in its editing state.
            MessageBox.Show(MensajeRetorno, "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        'Botones
        EstablecerBotonesSucursal(CSistema.NUMHabilitacionBotonesABM.INICIO)

        'Listar
        ListarSucursales(txtSucursalID.Text)

    End Sub

    Sub EstablecerBotonesSucursal(ByVal Operacion As CSistema.NUMOperacionesABM)
        CSistema.ControlBotonesABM(Operacion, btnBotones, vControlesSucursal)
    End Sub

    ''' <summary>
    ''' Actions are chosen by the button caption text, so a caption must match one of these strings
    ''' exactly or the click does nothing.
    ''' </summary>
    Private Sub btnBotones_ButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.ButtonEventArgs) Handles btnBotones.ButtonClick

        'Boton presionado
        Select Case e.Button.Properties.Caption

            Case "Nuevo"

                'Botones
                EstablecerBotonesSucursal(CSistema.NUMOperacionesABM.INS)
                ' The flag is set before InicializarControlesSucursal because that method reads it
                ' to propose a new ID.
                vSucursalNuevo = True

                'Controles
                InicializarControlesSucursal()

            Case "Editar"

                'Botones
                EstablecerBotonesSucursal(CSistema.NUMHabilitacionBotonesABM.EDITAR)
                ' Clearing the flag makes the next Guardar send UPD.
                vSucursalNuevo = False
                txtSucursalDescripcion.Focus()
                txtSucursalDescripcion.SelectAll()

            Case "Guardar"

                ' The flag alone decides between insert and update; it is set by Nuevo and cleared
                ' by Editar and Cancelar.
                If vSucursalNuevo = True Then
                    ProcesarSucursal(CSistema.NUMOperacionesABM.INS)
                Else
                    ProcesarSucursal(CSistema.NUMOperacionesABM.UPD)
                End If

            Case "Cancelar"

                'Botones
                EstablecerBotonesSucursal(CSistema.NUMOperacionesABM.DEL)
                ' Clearing the flag first makes InicializarControlesSucursal reload the grid
                ' rather than propose an ID, and ObtenerInformacionSucursal then restores the
                ' focused record into the cleared controls.
                vSucursalNuevo = False

                'Controles
                InicializarControlesSucursal()
                ObtenerInformacionSucursal()

            Case "Eliminar"

                'Botones
                EstablecerBotonesSucursal(CSistema.NUMHabilitacionBotonesABM.ELIMINAR)

                'Eliminar
                ProcesarSucursal(CSistema.NUMOperacionesABM.DEL)

        End Select

    End Sub

    Private Sub dgvSucursal_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles dgvSucursal.FocusedRowChanged
        ' Every change of focused row reloads the detail panel from the database.
        ObtenerInformacionSucursal()
    End Sub

    'DEPOSITO
    Dim vDepositoNuevo As Boolean
    ''' <summary>
    ''' Control group for the deposit half, rebuilt by CargarInformacionDeposito in the same way as
    ''' the branch group.
    ''' </summary>
    Dim vControlesDeposito() As Control

    ''' <summary>
    ''' Same sequence as InicializarSucursal, applied to the deposit controls, grid and button bar.
    ''' </summary>
    Sub InicializarDeposito()

        'Bandera
        vDepositoNuevo = False

        'Establecemos el estado predeterminado
        chkDepositoEstado.IsOn = True

        'Cargamos la informacion inicial
        CargarInformacionDeposito()

        'Inicializamos
        CSistema.InicializaControles(vControlesDeposito)

        'Botones
        EstablecerBotonesDeposito(CSistema.NUMHabilitacionBotonesABM.INICIO)

        'Foco
        dgvDeposito.Focus()

    End Sub

    Sub CargarInformacionDeposito()

        'Controles
        ReDim vControlesDeposito(-1)
        ' The ReDim above empties the group first; txtDepositoID is left out of it, as the branch
        ' ID box is.
        CSistema.CargaControl(vControlesDeposito, txtDepositoDescripcion)
        CSistema.CargaControl(vControlesDeposito, cbxDepositoSucursal)
        CSistema.CargaControl(vControlesDeposito, chkDepositoEstado)

        'Sucursales
        CSistema.SqlToComboBox(cbxDepositoSucursal, "Select ID, Descripcion From VSucursal Where IDEntidad=" & vgIDEntidad & " Order By 2", "", True)

        'Grid
        ListarDepositos(0)

    End Sub

    ''' <summary>
    ''' Same flow as ObtenerInformacionSucursal, but against VDeposito.
    ''' </summary>
    Sub ObtenerInformacionDeposito()

        If dgvDeposito.SelectedRowsCount = 0 Then
            MessageBox.Show("Seleccione un registro para continuar!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            EstablecerBotonesDeposito(CSistema.NUMHabilitacionBotonesABM.INICIO)
            Exit Sub
        End If

        Dim ID As Integer = dgvDeposito.GetRowCellValue(dgvDeposito.FocusedRowHandle, "ID")
        Dim dt As New DataTable
        dt = CSistema.ExecuteToDataTable("Select * " & _
                                " From VDeposito " & _
                                "Where IDEntidad=" & vgIDEntidad & " And ID=" & ID, CadenaConexion, 30, True, True, True)
        If dt.Rows.Count > 0 Then
            Dim oRow As DataRow = dt.Rows(0)

            CSistema.CargarRowEnControl(oRow, "ID", txtDepositoID, False)
            ' VDeposito uses different column names from the branch view: Deposito for the
            ' description, IDSucursal for the combo value and Activo for the state switch.
            CSistema.CargarRowEnControl(oRow, "Deposito", txtDepositoDescripcion, False)
            CSistema.CargarRowEnControl(oRow, "IDSucursal", cbxDepositoSucursal, False)
            CSistema.CargarRowEnControl(oRow, "Activo", chkDepositoEstado, False)

            'Botones
            EstablecerBotonesDeposito(CSistema.NUMOperacionesABM.UPD)

        End If

    End Sub

    Sub ListarDepositos(Optional ByVal IDDeposito As Integer = 0)

        ' Sucursal is selected a second time under the alias Suc so the grid can show a short
        ' branch column next to Deposito; rows are sorted by branch, then deposit.
        CSistema.SqlToDataGrid(dgvDeposito, "Select 'Suc'=Sucursal, * From VDeposito Where IDEntidad=" & vgIDEntidad & " Order By Sucursal, Deposito", CadenaConexion, 30, True)

        'Formato
        CSistema.DataGridColumnasVisibles(dgvDeposito, {"Suc", "Deposito"})

    End Sub

    ''' <summary>
    ''' Clears the deposit inputs and, in new mode, proposes an ID as the branch half does; the flag
    ''' must be set before the call.
    ''' </summary>
    Sub InicializarControlesDeposito()

        'Funciones
        CSistema.InicializaControles(vControlesDeposito)
        txtDepositoDescripcion.ResetText()
        chkDepositoEstado.IsOn = True

        'ID
        If vDepositoNuevo = True Then
            ' Maximum deposit ID plus one for this entity, or 1 when the entity has no deposits
            ' yet.
            txtDepositoID.Text = CInt(CSistema.ExecuteScalar("Select IsNull(Max(ID)+1, 1) From Deposito Where IDEntidad=" & vgIDEntidad & " ", CadenaConexion, 10, True, True))
        Else
            ListarDepositos(CSistema.ExecuteScalar("Select IsNull(Max(ID), 1) From Deposito Where IDEntidad=" & vgIDEntidad & " ", CadenaConexion, 10, True, True))
        End If

        'Foco
        cbxDepositoSucursal.Focus()

    End Sub

    ''' <summary>
    ''' Same validation, confirmation and stored-procedure sequence as ProcesarSucursal, calling
    ''' SpDeposito with a branch ID in place of the branch text fields.
    ''' </summary>
    Sub ProcesarDeposito(ByVal Operacion As CSistema.NUMOperacionesABM)

        'Validar
        'Descripcion
        If txtDepositoDescripcion.EditValue.Trim.Length = 0 Then
            MessageBox.Show("Debe ingresar una descripcion valida!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        'Sucursal
        If cbxDepositoSucursal.EditValue = Nothing Then
            MessageBox.Show("Seleccione una sucursal valida!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        'Si no esta seleccionado ningun registro
        If Operacion = CSistema.NUMOperacionesABM.UPD Or Operacion = CSistema.NUMOperacionesABM.DEL Then
            If dgvDeposito.SelectedRowsCount = 0 Then
                MessageBox.Show("Seleccione un registro!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            End If
        End If

        'Consultar
        If Operacion = CSistema.NUMOperacionesABM.DEL Then

            If MessageBox.Show("Atencion! Esto eliminara permanentemente el registro. Desea continuar?", "Eliminar", MessageBoxButtons.YesNo, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.No Then
                Exit Sub
            End If

        End If

        'Parametros
        Dim vID As Integer = txtDepositoID.EditValue
        Dim param(-1) As SqlClient.SqlParameter

        CSistema.SetSQLParameter(param, "@IDEntidad", vgIDEntidad, ParameterDirection.Input, 0, SqlDbType.VarChar)
        CSistema.SetSQLParameter(param, "@ID", vID, ParameterDirection.Input, 0, SqlDbType.VarChar)
        CSistema.SetSQLParameter(param, "@Descripcion", txtDepositoDescripcion.EditValue, ParameterDirection.Input)
        ' The combo's EditValue is the branch ID loaded from the combo query or the IDSucursal
        ' column.
        CSistema.SetSQLParameter(param, "@IDSucursal", cbxDepositoSucursal.EditValue, ParameterDirection.Input)
        CSistema.SetSQLParameter(param, "@Estado", chkDepositoEstado.IsOn, ParameterDirection.Input, 0, SqlDbType.VarChar)
        CSistema.SetSQLParameter(param, "@Operacion", Operacion.ToString, ParameterDirection.Input, 0, SqlDbType.VarChar)
        CSistema.SetSQLParameter(param, "@Mensaje", "", ParameterDirection.Output, 200, SqlDbType.VarChar)
        CSistema.SetSQLParameter(param, "@Procesado", "", ParameterDirection.Output, 0, SqlDbType.VarChar)

        'Respuesta
        Dim MensajeRetorno As String = ""
        'Ejecutar
        If CSistema.ExecuteStoreProcedure(param, "SpDeposito", False, False, MensajeRetorno, "", True, CadenaConexion) = False Then
            ' As in the branch half, the form stays in its editing state so the entry can be
            ' corrected and saved again.
            MessageBox.Show(MensajeRetorno, "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        'Botones
        EstablecerBotonesDeposito(CSistema.NUMHabilitacionBotonesABM.INICIO)

        'Listar
        ListarDepositos(txtDepositoID.Text)

    End Sub

    ''' <summary>
    ''' Passes the deposit button bar and control group to ControlBotonesABM.
    ''' </summary>
    Sub EstablecerBotonesDeposito(ByVal Operacion As CSistema.NUMOperacionesABM)
        CSistema.ControlBotonesABM(Operacion, btnDepositoBotones, vControlesDeposito)
    End Sub

    ''' <summary>
    ''' Same caption-driven dispatch as btnBotones_ButtonClick, working on the deposit flag and
    ''' methods.
    ''' </summary>
    Private Sub btnDepositoBotones_ButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.ButtonEventArgs) Handles btnDepositoBotones.ButtonClick

        'Boton presionado
        Select Case e.Button.Properties.Caption

            Case "Nuevo"

                'Botones
                EstablecerBotonesDeposito(CSistema.NUMOperacionesABM.INS)
                ' Set before InicializarControlesDeposito, which reads it to propose the new ID.
                vDepositoNuevo = True

                'Controles
                InicializarControlesDeposito()

            Case "Editar"

                'Botones
                EstablecerBotonesDeposito(CSistema.NUMHabilitacionBotonesABM.EDITAR)
                vDepositoNuevo = False
                txtDepositoDescripcion.Focus()
                txtDepositoDescripcion.SelectAll()

            Case "Guardar"

                If vDepositoNuevo = True Then
                    ProcesarDeposito(CSistema.NUMOperacionesABM.INS)
                Else
                    ProcesarDeposito(CSistema.NUMOperacionesABM.UPD)
                End If

            Case "Cancelar"

                'Botones
                EstablecerBotonesDeposito(CSistema.NUMOperacionesABM.DEL)
                ' Clearing the flag before reinitialising reloads the grid, then the focused
                ' deposit is reloaded into the controls.
                vDepositoNuevo = False

                'Controles
                InicializarControlesDeposito()
                ObtenerInformacionDeposito()

            Case "Eliminar"

                'Botones
                EstablecerBotonesDeposito(CSistema.NUMHabilitacionBotonesABM.ELIMINAR)

                'Eliminar
                ProcesarDeposito(CSistema.NUMOperacionesABM.DEL)

        End Select

    End Sub

    Private Sub dgvDeposito_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles dgvDeposito.FocusedRowChanged
        ' Keeps the deposit detail panel in step with the focused grid row.
        ObtenerInformacionDeposito()
    End Sub

    ''' <summary>
    ''' Reloads the branch combo with the same query used at load, so branches saved in the upper
    ''' half appear without reopening the form.
    ''' </summary>
    Private Sub btnDepositoActualizarSucursal_Click(sender As Object, e As EventArgs) Handles btnDepositoActualizarSucursal.Click

        'Sucursales
        CSistema.SqlToComboBox(cbxDepositoSucursal, "Select ID, Descripcion From VSucursal Where IDEntidad=" & vgIDEntidad & " Order By 2", "", True)

    End Sub

    Private Sub frmSucursalDeposito_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Branches are set up before deposits, matching the order of the two halves on the form.
        InicializarSucursal()
        InicializarDeposito()

    End Sub

End Class
