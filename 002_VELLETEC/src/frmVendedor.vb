' Maintains seller records from the VVendedor view, limited to the current entity vgIDEntidad,
' using a grid and a set of edit controls. On load, Inicializar builds the list of edit controls,
' fills the grid and sets the initial button state. Each change of grid focus copies the focused
' row into the controls through ObtenerInformacion. The toolbar captions switch between new, edit,
' save, cancel and delete, and the shared flag vNuevo decides whether saving inserts or updates.
' Procesar sends the fields to SpVendedor, stores the saved ID in IDVendedor and relists the grid
' on that record.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.Utils

Public Class frmVendedor
    Inherits DevExpress.XtraEditors.XtraForm

    'CLASES
    Dim CSistema As New CSistema

    'VARIABLES
    Dim vNuevo As Boolean
    ''' <summary>
    ''' Holds the edit controls gathered by CargarInformacion; CSistema uses it to initialize the
    ''' controls and to set button state, so it must be filled before those calls.
    ''' </summary>
    Dim vControles() As Control

    ''' <summary>
    ''' Set only after SpVendedor succeeds, so a caller can read which record was saved last.
    ''' </summary>
    Property IDVendedor As Integer
    Sub Inicializar()

        vNuevo = False

        'Propiedades
        chkEstado.IsOn = True

        'Funciones
        CargarInformacion()
        ' Runs after CargarInformacion because it relies on vControles being filled.
        InicializarControles()

        'Funciones
        CSistema.InicializaControles(vControles)

        'Botones
        EstablecerBotones(CSistema.NUMHabilitacionBotonesABM.INICIO)

        dgv.Focus()

        CSistema.DataGridFormat(dgv, CSistema.NUMFormatoGrilla.ABM)

    End Sub

    ''' <summary>
    ''' The array is emptied first so that repeated calls do not add the same controls twice.
    ''' </summary>
    Sub CargarInformacion()

        'Funciones
        ReDim vControles(-1)
        CSistema.CargaControl(vControles, txtReferencia)
        CSistema.CargaControl(vControles, txtEmail)
        CSistema.CargaControl(vControles, txtNombres)
        CSistema.CargaControl(vControles, txtNroDocumento)
        CSistema.CargaControl(vControles, txtCelular)
        CSistema.CargaControl(vControles, txtDireccion)
        CSistema.CargaControl(vControles, chkEstado)
        Listar()

    End Sub
    Sub ObtenerInformacion()

        ' Without a selected row there is nothing to load, so the buttons go back to their start
        ' state.
        If dgv.SelectedRowsCount = 0 Then
            MessageBox.Show("Seleccione un registro para continuar!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            EstablecerBotones(CSistema.NUMHabilitacionBotonesABM.INICIO)
            Exit Sub
        End If
        Dim vID As Integer


        ' The ID is read from the focused row, not from a selected row.
        vID = dgv.GetRowCellValue(dgv.FocusedRowHandle, "ID")

        'Consultar
        Dim dtConsulta As New DataTable
        ' Reads the whole record again from the view, filtered by entity and ID, rather than using
        ' the grid row.
        dtConsulta = CSistema.ExecuteToDataTable("Select *  From VVendedor Where IDEntidad=" & vgIDEntidad & " And ID=" & vID, "", 30, True, True, True)


        'Si no trajo ningun registro salimos
        If dtConsulta.Rows.Count = 0 Then
            ' When nothing is found, the controls and buttons keep their previous values.
            Exit Sub
        End If

        'Obtenemos el Row de la consulta
        Dim oRow As DataRow = dtConsulta.Rows(0)

        'Cargamos la informacion en los controles
        CSistema.CargarRowEnControl(oRow, "ID", txtID, False)
        CSistema.CargarRowEnControl(oRow, "Referencia", txtReferencia, False)
        CSistema.CargarRowEnControl(oRow, "Nombres", txtNombres, False)
        CSistema.CargarRowEnControl(oRow, "NroDocumento", txtNroDocumento, False)
        CSistema.CargarRowEnControl(oRow, "Celular", txtCelular, False)
        CSistema.CargarRowEnControl(oRow, "Direccion", txtDireccion, False)
        CSistema.CargarRowEnControl(oRow, "Email", txtEmail, False)
        CSistema.CargarRowEnControl(oRow, "Estado", chkEstado, False)

        EstablecerBotones(CSistema.NUMOperacionesABM.UPD)

    End Sub
    Sub Listar(Optional ByVal ID As Integer = 0)

        ' Reloads every seller of the entity in name order. The ID argument is used only for
        ' positioning afterwards.
        CSistema.SqlToDataGrid(dgv, "Select * From VVendedor Where IDEntidad=" & vgIDEntidad & " Order By Nombres", "", 30, True)

        'Formato
        CSistema.DataGridColumnasVisibles(dgv, {"ID", "Nombres", "Codigo"})
        ' These widths apply after the visible columns have been set.
        dgv.Columns("ID").Width = 20
        dgv.Columns("Referencia").Width = 20

        'Foco
        dgv.FocusedRowHandle = 1
        ' Moving to row 1 and back to 0 makes the focused row change, so FocusedRowChanged loads
        ' the first row into the controls.
        dgv.FocusedRowHandle = 0

        ' A value of 0 means the grid stays on the first row.
        If ID <> 0 Then CSistema.DataGridPosicionar(dgv, ID)

    End Sub
    Sub InicializarControles()

        'Funciones
        CSistema.InicializaControles(vControles)


        'Valor por defecto
        txtReferencia.ResetText()
        txtNombres.ResetText()
        txtNroDocumento.ResetText()
        txtCelular.ResetText()
        txtDireccion.ResetText()
        txtEmail.ResetText()

        'Propiedades
        chkEstado.IsOn = True

        'Funciones
        If vNuevo = True Then
            ' A new record gets the next free ID, for example 8 when the highest existing ID is 7,
            ' or 1 when the entity has no sellers.
            txtID.Text = CInt(CSistema.ExecuteScalar("Select IsNull(Max(ID)+1, 1) From VVendedor Where IDEntidad=" & vgIDEntidad & " ", "", 10, True, True))
        Else
            ' When not creating a record, the grid is relisted and positioned on the highest ID,
            ' or on 1 when there are no rows.
            Listar(CInt(CSistema.ExecuteScalar("Select IsNull(Max(ID), 1) From VVendedor Where IDEntidad=" & vgIDEntidad & " ", "", 10, True, True)))
        End If

        'Foco
        txtNombres.Focus()

    End Sub
    ''' <summary>
    ''' Checks the input, then sends every field with the operation name to SpVendedor. It stops at
    ''' the first failed check, when deletion is declined, or when the procedure call fails.
    ''' </summary>
    Sub Procesar(ByVal Operacion As CSistema.NUMOperacionesABM)

        'Validar
        'Nombre
        If txtNombres.EditValue.Trim.Length = 0 Then
            MessageBox.Show("Debe ingresar un Nombre valido!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        If Operacion = CSistema.NUMOperacionesABM.UPD Or Operacion = CSistema.NUMOperacionesABM.DEL Then
            If dgv.SelectedRowsCount = 0 Then
                MessageBox.Show("Seleccione un registro!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            End If
        End If

        If Operacion = CSistema.NUMOperacionesABM.DEL Then
            ' The default button is No, so pressing Enter does not delete.
            If MessageBox.Show("Atencion! Esto eliminara permanentemente el registro. Desea continuar?", "Eliminar", MessageBoxButtons.YesNo, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.No Then
                Exit Sub
            End If
        End If

        'Obtenemos el ID
        Dim ID As Integer = txtID.EditValue

        'Parametros
        Dim param(-1) As SqlClient.SqlParameter

        ' For an insert, this ID is the one computed ahead of time in InicializarControles.
        CSistema.SetSQLParameter(param, "@ID", ID, ParameterDirection.Input, 0, SqlDbType.VarChar)
        CSistema.SetSQLParameter(param, "@Nombres", txtNombres.EditValue, ParameterDirection.Input)
        CSistema.SetSQLParameter(param, "@NroDocumento", txtNroDocumento.EditValue, ParameterDirection.Input)
        CSistema.SetSQLParameter(param, "@Celular", txtCelular.EditValue, ParameterDirection.Input)
        CSistema.SetSQLParameter(param, "@Direccion", txtDireccion.EditValue, ParameterDirection.Input)
        CSistema.SetSQLParameter(param, "@Email", txtEmail.EditValue, ParameterDirection.Input)
        CSistema.SetSQLParameter(param, "@Referencia", txtReferencia.EditValue, ParameterDirection.Input)
        CSistema.SetSQLParameter(param, "@Estado", chkEstado.IsOn, ParameterDirection.Input, 0, SqlDbType.VarChar)
        CSistema.SetSQLParameter(param, "@Operacion", Operacion.ToString, ParameterDirection.Input, 0, SqlDbType.VarChar)
        ' @Mensaje and @Procesado are output parameters filled by the procedure.
        CSistema.SetSQLParameter(param, "@Mensaje", "", ParameterDirection.Output, 200, SqlDbType.VarChar)
        CSistema.SetSQLParameter(param, "@Procesado", "", ParameterDirection.Output, 0, SqlDbType.VarChar)

        Dim msg As String = ""

        'Enviamos
        If CSistema.ExecuteStoreProcedure(param, "SpVendedor", False, False, msg, "", True, "") = False Then
            ' msg holds whatever text the procedure call returned.
            MessageBox.Show(msg, "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        'Retornamos el ID para que el manto detecte y se posicione
        IDVendedor = ID

        ' The grid is refreshed and moved to the processed ID.
        Listar(ID)

    End Sub
    Sub EstablecerBotones(ByVal Operacion As CSistema.NUMOperacionesABM)

        CSistema.ControlBotonesABM(Operacion, btnBotones, vControles)

    End Sub
    ''' <summary>
    ''' Enter moves focus to the next control and Escape closes the form.
    ''' </summary>
    Private Sub frmVendedor_KeyUp(sender As Object, e As KeyEventArgs) Handles Me.KeyUp

        Select Case e.KeyCode

            Case Keys.Enter
                CSistema.SelectNextControl(Me, e.KeyCode)

            Case Keys.Escape
                Me.Close()

        End Select

    End Sub
    ''' <summary>
    ''' The action is chosen by the button caption, so these strings must match the captions
    ''' exactly.
    ''' </summary>
    Private Sub btnBotones_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.Docking2010.ButtonEventArgs) Handles btnBotones.ButtonClick

        Select Case e.Button.Properties.Caption

            Case "Nuevo"
                EstablecerBotones(CSistema.NUMOperacionesABM.INS)
                ' The flag is set before InicializarControles so that it computes a new ID instead
                ' of relisting the grid.
                vNuevo = True
                InicializarControles()


            Case "Editar"
                'Botones
                EstablecerBotones(CSistema.NUMHabilitacionBotonesABM.EDITAR)
                vNuevo = False

                'Foco
                txtNombres.Focus()
                txtNombres.SelectAll()

            Case "Guardar"
                If vNuevo = True Then
                    Procesar(CSistema.NUMOperacionesABM.INS)
                Else
                    Procesar(CSistema.NUMOperacionesABM.UPD)
                End If


            Case "Cancelar"
                ' Cancel discards edits by clearing the controls and reloading the focused grid
                ' row.
                EstablecerBotones(CSistema.NUMOperacionesABM.DEL)
                vNuevo = False
                InicializarControles()
                ObtenerInformacion()

            Case "Eliminar"
                EstablecerBotones(CSistema.NUMHabilitacionBotonesABM.ELIMINAR)
                Procesar(CSistema.NUMOperacionesABM.DEL)

            Case "Salir"
                Me.Close()

        End Select

    End Sub
    ''' <summary>
    ''' Every change of focus overwrites the controls with the stored record, including focus
    ''' changes caused by Listar.
    ''' </summary>
    Private Sub dgv_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles dgv.FocusedRowChanged

        ObtenerInformacion()

    End Sub
    Private Sub frmVendedor_Load(sender As Object, e As EventArgs) Handles Me.Load

        Inicializar()

    End Sub

End Class
