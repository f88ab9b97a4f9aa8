''' <summary>
''' A Windows form for listing, creating, editing and deleting price lists that belong to the
''' current entity (vgIDEntidad). On load, Inicializar fills the editable control array, loads the
''' branch combo and the grid from VListaPrecio, and sets the toolbar to its start state. Each
''' change of the focused grid row queries that record again and copies it into the edit controls.
''' Toolbar captions drive the workflow: Nuevo and Editar set vNuevo, which decides whether Guardar
''' sends INS or UPD to SpListaPrecio through Procesar. EstablecerBotones and InicializaControles
''' both rely on vControles, so CargarInformacion must run before either is used.
''' </summary>
Public Class frmListPrecio

    'CLASES
    Dim CSistema As New CSistema

    'VARIABLES
    Dim vNuevo As Boolean
    ''' <summary>
    ''' Holds the editable controls that ControlBotonesABM enables or disables for each toolbar
    ''' state. It stays empty until CargarInformacion fills it.
    ''' </summary>
    Dim vControles() As Control

    'PROPIEDADES PUBLICAS
    Public Property IDListaPrecio As Integer

    Sub Inicializar()

        'Variables
        vNuevo = False
        chkEstado.IsOn = True

        'Funciones
        CargarInformacion()

        ' This runs after CargarInformacion, so the array it receives already holds the four edit
        ' controls.
        CSistema.InicializaControles(vControles)

        'Botones
        EstablecerBotones(CSistema.NUMHabilitacionBotonesABM.INICIO)

        'Foco
        dgv.Focus()

        'Formato
        CSistema.DataGridFormat(dgv, CSistema.NUMFormatoGrilla.ABM)

    End Sub

    Sub CargarInformacion()

        ' Emptying the array first means a repeated call does not add the same controls a second
        ' time.
        ReDim vControles(-1)
        CSistema.CargaControl(vControles, txtDescripcion)
        CSistema.CargaControl(vControles, txtReferencia)
        CSistema.CargaControl(vControles, chkEstado)
        CSistema.CargaControl(vControles, chkPredeterminado)

        ' Lists only the current entity's branches, sorted by the second column of the select
        ' (Descripcion).
        CSistema.SqlToComboBox(cbxSucursal, "Select ID, Descripcion From vSucursal Where IDEntidad=" & vgIDEntidad & " order by 2", "", True)

        Listar()

    End Sub

    Sub ObtenerInformacion()

        'Validaciones
        If dgv.SelectedRowsCount = 0 Then
            MessageBox.Show("Seleccione un registro para continuar!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            EstablecerBotones(CSistema.NUMHabilitacionBotonesABM.INICIO)
            Exit Sub
        End If

        ' The ID comes from the focused row, while the check above only counts selected rows.
        Dim ID As Integer = dgv.GetRowCellValue(dgv.FocusedRowHandle, "ID")

        Dim dt As New DataTable
        dt = CSistema.ExecuteToDataTable("Select *  From VListaPrecio Where IDEntidad=" & vgIDEntidad & " And ID=" & ID, "", 30, True, True, True)

        'Validar
        If dt.Rows.Count = 0 Then
            ' When the record is not found, for example because it was deleted elsewhere, the
            ' controls keep their previous values and the buttons stay as they are.
            Exit Sub
        End If

        Dim oRow As DataRow = dt.Rows(0)

        'Cargamos los valores en los controles
        CSistema.CargarRowEnControl(oRow, "ID", txtID, False)
        CSistema.CargarRowEnControl(oRow, "Descripcion", txtDescripcion, False)
        CSistema.CargarRowEnControl(oRow, "Referencia", txtReferencia, False)
        CSistema.CargarRowEnControl(oRow, "IDSucursal", cbxSucursal, False)
        CSistema.CargarRowEnControl(oRow, "Estado", chkEstado, False)
        CSistema.CargarRowEnControl(oRow, "Predeterminado", chkPredeterminado, False)

        'Botones
        EstablecerBotones(CSistema.NUMOperacionesABM.UPD)

    End Sub

    Sub Listar(Optional ID As Integer = 0)

        'Listar
        CSistema.SqlToDataGrid(dgv, "Select * From VListaPrecio Where IDEntidad=" & vgIDEntidad & " Order By Descripcion", "", 30, True)

        'Formato
        CSistema.DataGridColumnasVisibles(dgv, {"ID", "Descripcion", "Ref"})

        ' BestFitColumns sizes every column to its content first, so the fixed 35-pixel width set
        ' next for ID overrides the fitted width.
        dgv.BestFitColumns()
        dgv.Columns("ID").Width = 35

    End Sub

    Sub InicializarControles()

        'Inicializamos los controles
        CSistema.InicializaControles(vControles)
        txtDescripcion.ResetText()
        txtReferencia.ResetText()
        chkEstado.IsOn = True
        chkPredeterminado.IsOn = False

        If vNuevo = True Then
            ' Shows the next ID as the highest ID in ListaPrecio across all entities plus one, or
            ' 1 when the table is empty. For example, a max of 7 gives 8. Procesar later sends
            ' this text box value as @ID.
            txtID.Text = CInt(CSistema.ExecuteScalar("Select IsNull(Max(ID)+1, 1) From ListaPrecio", "", 10, True, True))
        Else
            Listar(CSistema.ExecuteScalar("Select IsNull(Max(ID), 1) From ListaPrecio", "", 10, True, True))
        End If

        txtDescripcion.Focus()

    End Sub

    ''' <summary>
    ''' Checks run in order: non-empty description (even for DEL), then a selected row for UPD or
    ''' DEL, then a delete confirmation. Any failure exits before the stored procedure is called.
    ''' </summary>
    Sub Procesar(ByVal Operacion As CSistema.NUMOperacionesABM)

        'descripcion
        If txtDescripcion.EditValue.Trim.Length = 0 Then
            MessageBox.Show("Debe ingresar una descripcion valida!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        'validar seleccion
        If Operacion = CSistema.NUMOperacionesABM.UPD Or Operacion = CSistema.NUMOperacionesABM.DEL Then

            If dgv.SelectedRowsCount = 0 Then
                MessageBox.Show("Seleccione un registro!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            End If

        End If

        If Operacion = CSistema.NUMOperacionesABM.DEL Then
            ' Button2 (No) is the default button, so pressing Enter on this prompt does not
            ' delete.
            If MessageBox.Show("Atencion! Esto eliminara permanentemente el registro. Desea continuar?", "Eliminar", MessageBoxButtons.YesNo, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.No Then
                Exit Sub
            End If
        End If

        'Variables
        Dim ID As Integer = txtID.EditValue

        'Procesar
        Dim param(-1) As SqlClient.SqlParameter

        CSistema.SetSQLParameter(param, "@ID", ID, ParameterDirection.Input, 0, SqlDbType.VarChar)
        CSistema.SetSQLParameter(param, "@Descripcion", txtDescripcion.EditValue, ParameterDirection.Input)
        CSistema.SetSQLParameter(param, "@Referencia", txtReferencia.EditValue, ParameterDirection.Input)
        CSistema.SetSQLParameter(param, "@Estado", chkEstado.IsOn, ParameterDirection.Input, 0, SqlDbType.VarChar)
        CSistema.SetSQLParameter(param, "@IDSucursal", cbxSucursal, ParameterDirection.Input, 0, SqlDbType.VarChar)
        CSistema.SetSQLParameter(param, "@Predeterminado", chkPredeterminado.IsOn, ParameterDirection.Input, 0, SqlDbType.VarChar)
        CSistema.SetSQLParameter(param, "@Operacion", Operacion.ToString, ParameterDirection.Input, 0, SqlDbType.VarChar)
        ' SpListaPrecio returns its message through the 200-character @Mensaje output, and the
        ' error dialog below shows it.
        CSistema.SetSQLParameter(param, "@Mensaje", "", ParameterDirection.Output, 200, SqlDbType.VarChar)
        CSistema.SetSQLParameter(param, "@Procesado", "", ParameterDirection.Output, 0, SqlDbType.VarChar)

        'Validamos el proceso
        Dim Mensaje As String = ""

        ' On failure the form keeps its current button state, so the user can correct the data and
        ' save again.
        If CSistema.ExecuteStoreProcedure(param, "SpListaPrecio", False, False, Mensaje, "", True, "") = False Then
            MessageBox.Show(Mensaje, "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        ' Exposes the saved ID to whoever opened the form once the procedure succeeds.
        IDListaPrecio = ID

        Listar(ID)
        EstablecerBotones(CSistema.NUMHabilitacionBotonesABM.INICIO)

    End Sub

    Sub EstablecerBotones(ByVal Operacion As CSistema.NUMOperacionesABM)

        CSistema.ControlBotonesABM(Operacion, btnBotones, vControles)

    End Sub

    Private Sub frmListPrecio_KeyUp(sender As Object, e As KeyEventArgs) Handles Me.KeyUp
        Select Case e.KeyCode
            Case Keys.Enter
                ' Enter moves focus to the next control and Escape closes the form.
                CSistema.SelectNextControl(Me, e.KeyCode)
            Case Keys.Escape
                Me.Close()
        End Select
    End Sub

    Private Sub btnBotones_ButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.ButtonEventArgs) Handles btnBotones.ButtonClick

        ' Actions are chosen by caption text, so renaming a button's caption silently disconnects
        ' it from its action.
        Select Case e.Button.Properties.Caption
            Case "Nuevo"
                EstablecerBotones(CSistema.NUMOperacionesABM.INS)
                vNuevo = True
                InicializarControles()
            Case "Editar"
                EstablecerBotones(CSistema.NUMHabilitacionBotonesABM.EDITAR)
                vNuevo = False
                txtDescripcion.Focus()
                txtDescripcion.SelectAll()
            Case "Guardar"
                ' vNuevo was set by Nuevo or Editar and decides whether the save is an insert or
                ' an update.
                If vNuevo = True Then
                    Procesar(CSistema.NUMOperacionesABM.INS)
                Else
                    Procesar(CSistema.NUMOperacionesABM.UPD)
                End If
            Case "Cancelar"
                EstablecerBotones(CSistema.NUMOperacionesABM.DEL)
                vNuevo = False
                ' Clearing the controls and then reloading the focused row discards any unsaved
                ' edits.
                InicializarControles()
                ObtenerInformacion()
            Case "Eliminar"
                EstablecerBotones(CSistema.NUMHabilitacionBotonesABM.ELIMINAR)
                Procesar(CSistema.NUMOperacionesABM.DEL)
            Case "Salir"
                Me.Close()
        End Select

    End Sub

    Private Sub dgv_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles dgv.FocusedRowChanged
        ' Every focus change, including the ones caused by rebinding the grid in Listar, reloads
        ' the record from the database.
        ObtenerInformacion()
    End Sub

    Private Sub frmListPrecio_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Inicializar()
    End Sub

End Class
