''' <summary>
''' Maintains the delivery records of the current entity (vgIDEntidad) through a grid and an edit
''' panel, with all data access going through CSistema. Load calls Inicializar, which registers the
''' editable controls in vControles, lists the records and sets the starting button state. Every
''' focused-row change in the grid reloads that record into the editors through ObtenerInformacion.
''' The panel buttons are dispatched by caption: Nuevo and Cancelar reset the editors, and Guardar
''' and Eliminar send the editors' values to the SpDelivery procedure. vNuevo, set by the buttons,
''' decides whether Guardar inserts or updates and whether a reset proposes a new ID or refocuses
''' the last record.
''' </summary>
Public Class frmDelivery

    'CLASES
    Dim CSistema As New CSistema

    'VARIABLES
    Dim vNuevo As Boolean
    ''' <summary>
    ''' Editable controls registered by CargarInformacion; CSistema uses this list to reset them and
    ''' to enable or disable them for each button state.
    ''' </summary>
    Dim vControles() As Control

    ''' <summary>
    ''' Holds the ID of the last record that Procesar sent to SpDelivery successfully; it stays 0
    ''' until then.
    ''' </summary>
    Property IDDelivery As Integer
    Public Sub Inicializar()

        'Funciones
        vNuevo = False
        chkEstado.IsOn = True

        ' Must run first because the following calls read vControles, which CargarInformacion
        ' rebuilds.
        CargarInformacion()
        InicializarControles()
        CSistema.InicializaControles(vControles)
        EstablecerBotones(CSistema.NUMHabilitacionBotonesABM.INICIO)
        dgv.Focus()
        CSistema.DataGridFormat(dgv, CSistema.NUMFormatoGrilla.ABM)

    End Sub
    Public Sub CargarInformacion()
        ' Starts from an empty list so that repeated calls do not keep entries from earlier calls.
        vControles = {}

        'Cajas de Texto

        CSistema.CargaControl(vControles, txtEmail)
        CSistema.CargaControl(vControles, txtNombres)
        CSistema.CargaControl(vControles, txtNroDocumento)
        CSistema.CargaControl(vControles, txtCelular)
        CSistema.CargaControl(vControles, chkEstado)
        CSistema.CargaControl(vControles, chkEstado)
        CSistema.CargaControl(vControles, txtCodigo)

        Listar()

    End Sub
    Public Sub ObtenerInformacion()

        ' With nothing selected the editors keep their current values and only the buttons are
        ' reset.
        If dgv.SelectedRowsCount = 0 Then
            MessageBox.Show("Seleccione un registro para continuar!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            EstablecerBotones(CSistema.NUMHabilitacionBotonesABM.INICIO)
            Exit Sub
        End If

        Dim ID As Integer = dgv.GetRowCellValue(dgv.FocusedRowHandle, "ID")
        Dim dt As New DataTable
        Dim oRow As DataRow

        'Cargamos la informacion del registro
        dt = CSistema.ExecuteToDataTable("Select *  From VDelivery Where IDEntidad=" & vgIDEntidad & " And ID=" & ID, "", 30, True, True, True)
        ' A query with no rows leaves the editors and the buttons unchanged.
        If dt.Rows.Count > 0 Then

            oRow = dt.Rows(0)

            CSistema.CargarRowEnControl(oRow, "ID", txtID, False)
            CSistema.CargarRowEnControl(oRow, "Nombres", txtNombres, False)
            CSistema.CargarRowEnControl(oRow, "NroDocumento", txtNroDocumento, False)
            CSistema.CargarRowEnControl(oRow, "Celular", txtCelular, False)
            CSistema.CargarRowEnControl(oRow, "Email", txtEmail, False)
            CSistema.CargarRowEnControl(oRow, "Estado", chkEstado, False)
            CSistema.CargarRowEnControl(oRow, "Codigo", txtCodigo, False)

            EstablecerBotones(CSistema.NUMOperacionesABM.UPD)

        End If


    End Sub

    ''' <summary>
    ''' ID is the record to focus after loading; 0 focuses the first row, as does an ID whose
    ''' located handle is negative.
    ''' </summary>
    Public Sub Listar(Optional ID As Integer = 0)

        CSistema.SqlToDataGrid(dgv, "Select * From VDelivery Where IDEntidad=" & vgIDEntidad & " Order By Nombres", "", 30, True)
        CSistema.DataGridColumnasVisibles(dgv, {"ID", "Nombres", "NroDocumento", "Celular"})
        dgv.Columns("ID").Width = 30

        'Seleccionamos el registro indicado, o el primero de la grilla
        Dim vFila As Integer = 0
        ' Example: ID 12 located at row handle 4 gives vFila 4; a negative handle is clamped to 0.
        If ID > 0 Then vFila = Math.Max(dgv.LocateByValue("ID", ID), 0)

        ' The interim row is 1, or 0 when the target is 1, so it always differs from vFila.
        dgv.FocusedRowHandle = If(vFila = 1, 0, 1)
        ' Jumping to another row first makes the move to the target row a real focus change, so
        ' FocusedRowChanged fires and the record is reloaded even when it was already focused.
        dgv.FocusedRowHandle = vFila

    End Sub

    Public Sub InicializarControles()

        'Inicializamos todos los controles
        CSistema.InicializaControles(vControles)

        'Propiedades personalizadas

        txtNombres.ResetText()
        txtNroDocumento.ResetText()
        txtCelular.ResetText()
        txtEmail.ResetText()
        chkEstado.IsOn = True

        ' Example: with IDs up to 7 in the entity a new record is offered ID 8, and with none it
        ' is offered 1; the value is sent to SpDelivery as @ID on save.
        If vNuevo = True Then
            txtID.Text = CInt(CSistema.ExecuteScalar("Select IsNull(Max(ID)+1, 1) From VDelivery Where IDEntidad=" & vgIDEntidad & " ", "", 10, True, True))
        Else
            ' Refocusing the highest ID fires FocusedRowChanged, which loads that record into the
            ' editors just cleared.
            Listar(CSistema.ExecuteScalar("Select IsNull(Max(ID), 1) From VDelivery Where IDEntidad=" & vgIDEntidad & " ", "", 10, True, True))
        End If

        txtNroDocumento.Focus()

    End Sub
    ''' <summary>
    ''' Validates, calls SpDelivery with Operacion, then relists with the grid focused on the
    ''' processed ID; a failed check or a procedure error exits with a message and no refresh.
    ''' </summary>
    Public Sub Procesar(Operacion As CSistema.NUMOperacionesABM)

        'Verificaciones
        If txtNombres.EditValue.Trim.Length = 0 Then
            MessageBox.Show("Debe ingresar un Nombre valido!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        If Operacion = CSistema.NUMOperacionesABM.UPD Or Operacion = CSistema.NUMOperacionesABM.DEL Then
            If dgv.SelectedRowsCount = 0 Then
                MessageBox.Show("Seleccione un registro!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Exit Sub
            End If
        End If

        If Operacion = CSistema.NUMOperacionesABM.DEL Then
            ' The default button is No, so pressing Enter on this prompt cancels the delete.
            If MessageBox.Show("Atencion! Esto eliminara permanentemente el registro. Desea continuar?", "Eliminar", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.No Then
                Exit Sub
            End If
        End If

        ' For an insert this is the ID proposed by InicializarControles; for an update or delete
        ' it was loaded from the focused grid row by ObtenerInformacion.
        Dim ID As Integer = txtID.EditValue

        'Codigo
        Dim param(-1) As SqlClient.SqlParameter
        CSistema.SetSQLParameter(param, "@ID", ID, ParameterDirection.Input, 0, SqlDbType.VarChar)
        CSistema.SetSQLParameter(param, "@Nombres", txtNombres.EditValue, ParameterDirection.Input)
        CSistema.SetSQLParameter(param, "@NroDocumento", txtNroDocumento.EditValue, ParameterDirection.Input)
        CSistema.SetSQLParameter(param, "@Celular", txtCelular.EditValue, ParameterDirection.Input)
        CSistema.SetSQLParameter(param, "@Email", txtEmail.EditValue, ParameterDirection.Input)
        CSistema.SetSQLParameter(param, "@Estado", chkEstado.IsOn, ParameterDirection.Input, 0, SqlDbType.VarChar)
        CSistema.SetSQLParameter(param, "@Codigo", txtCodigo.EditValue, ParameterDirection.Input)
        ' The procedure receives the enum member's name, for example INS, UPD or DEL.
        CSistema.SetSQLParameter(param, "@Operacion", Operacion.ToString, ParameterDirection.Input, 0, SqlDbType.VarChar)
        CSistema.SetSQLParameter(param, "@Mensaje", "", ParameterDirection.Output, 200, SqlDbType.VarChar)
        CSistema.SetSQLParameter(param, "@Procesado", "", ParameterDirection.Output, 0, SqlDbType.VarChar)

        Dim Mensaje As String = ""
        Dim Criterio As String = ""

        ' On a False result the message returned in Mensaje is shown, and neither IDDelivery nor
        ' the grid is updated.
        If CSistema.ExecuteStoreProcedure(param, "SpDelivery", False, False, Mensaje, Criterio, True, "") = False Then
            MessageBox.Show(Mensaje, "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        IDDelivery = ID

        Listar(ID)

    End Sub
    Public Sub EstablecerBotones(Operacion As CSistema.NUMOperacionesABM)

        CSistema.ControlBotonesABM(Operacion, btnBotones, vControles)

    End Sub
    Private Sub frmDelivery_KeyUp(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp

        Select Case e.KeyCode

            Case Keys.Enter
                CSistema.SelectNextControl(Me, e.KeyCode)
            Case Keys.Escape
                Me.Close()

        End Select

    End Sub
    Private Sub btnBotones_ButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.ButtonEventArgs) Handles btnBotones.ButtonClick

        ' Actions are chosen by caption text, so a button whose caption matches none of these
        ' cases does nothing.
        Select Case e.Button.Properties.Caption
            Case "Nuevo"
                EstablecerBotones(CSistema.NUMOperacionesABM.INS)
                vNuevo = True
                InicializarControles()
            Case "Editar"
                EstablecerBotones(CSistema.NUMHabilitacionBotonesABM.EDITAR)
                vNuevo = False
                txtNombres.Focus()
                txtNombres.SelectAll()
            Case "Guardar"
                If vNuevo = True Then
                    Procesar(CSistema.NUMOperacionesABM.INS)
                Else
                    Procesar(CSistema.NUMOperacionesABM.UPD)
                End If
            Case "Cancelar"
                ' With vNuevo False the reset relists and refocuses the highest ID, and the
                ' focused record is then loaded again into the editors.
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
    ''' Every focus move, including the two-step move in Listar, reloads the editors from the
    ''' database.
    ''' </summary>
    Private Sub dgv_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles dgv.FocusedRowChanged
        ObtenerInformacion()
    End Sub

    Private Sub frmDelivery_Load(sender As Object, e As System.EventArgs) Handles Me.Load
        Inicializar()
    End Sub
End Class
