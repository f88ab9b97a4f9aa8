' Maintains voucher types (TipoComprobante) for the current entity vgIDEntidad: the grid lists
' VTipoComprobante rows, and focusing a row loads its fields into the edit controls through
' ObtenerInformacion. The button panel switches between new, edit, save, cancel and delete, and
' the vNuevo flag decides whether saving inserts or updates. Saving sends every field to the
' stored procedure SpTipoComprobante and then relists the grid positioned on the saved ID. When
' Seleccionar is set, a successful save records IDTipoComprobante, sets Procesado and closes the
' form for the caller.
Imports System.Data.SqlClient
Public Class frmTipoComprobante

    'CLASES
    Dim CSistema As New CSistema
    'VARIABLES
    Dim vNuevo As Boolean
    ''' <summary>
    ''' Filled by CargarInformacion and handed to CSistema for clearing and for enabling by button
    ''' state, so it must be built before InicializaControles or EstablecerBotones runs.
    ''' </summary>
    Dim vControles() As Control

    'PROPIEDADES
    Property Seleccionar As Boolean
    ''' <summary>
    ''' Set only after the stored procedure succeeds, so a caller can read the saved ID.
    ''' </summary>
    Property IDTipoComprobante As Integer
    Property Procesado As Boolean
    ''' <summary>
    ''' When 0 the operation combo lists all operations; when nonzero the combo holds only that one
    ''' operation.
    ''' </summary>
    Property vIDOperacion As Integer = 0

    ''' <summary>
    ''' Runs on Load; CargarInformacion must come first because it builds vControles, which
    ''' InicializaControles then uses.
    ''' </summary>
    Sub Inicializar()

        vNuevo = False

        'Cargamos Estado por defecto
        chkEstado.IsOn = True

        'Cargamos las Listas
        CargarInformacion()

        'Iniciamos los controles
        CSistema.InicializaControles(vControles)

        'Establecemos los botones
        EstablecerBotones(CSistema.NUMOperacionesABM.SelectOperacion)

        dgv.Focus()

    End Sub

    Sub CargarInformacion()

        ' Reset first so a repeated call does not add the same controls twice.
        vControles = {}
        CSistema.CargaControl(vControles, txtCodigo)
        CSistema.CargaControl(vControles, chkTipo)
        CSistema.CargaControl(vControles, cbxOperacion)
        CSistema.CargaControl(vControles, txtDescripcion)
        CSistema.CargaControl(vControles, chkEstado)

        ' For example, vIDOperacion = 3 gives the query "Where ID = 3", which loads a single
        ' choice.
        If vIDOperacion = 0 Then
            CSistema.SqlToComboBox(cbxOperacion, "Select ID, Descripcion From Operacion Order by 1", "", False)
        Else
            CSistema.SqlToComboBox(cbxOperacion, "Select ID, Descripcion From Operacion Where ID = " & vIDOperacion, "", False)
        End If

        'Listar
        Listar()

    End Sub

    ''' <summary>
    ''' Reads the ID of the focused grid row, queries that row again for the current entity and
    ''' copies its columns into the controls; when the query finds no row, the controls and buttons
    ''' stay unchanged.
    ''' </summary>
    Sub ObtenerInformacion()

        'VALIDAR
        ''Seleccion
        If dgv.SelectedRowsCount = 0 Then
            MessageBox.Show("Seleccione un registro para continuar!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            EstablecerBotones(CSistema.NUMOperacionesABM.SelectOperacion)
            Exit Sub
        End If

        Dim Where As Integer
        Where = dgv.GetRowCellValue(dgv.FocusedRowHandle, "ID")

        Dim dt As New DataTable
        dt = CSistema.ExecuteToDataTable("Select *  From VTipoComprobante Where IDEntidad=" & vgIDEntidad & " And ID=" & Where, "", 30, True, True, True)

        If dt.Rows.Count > 0 Then

            Dim oRow As DataRow = dt.Rows(0)

            CSistema.CargarRowEnControl(oRow, "ID", txtID, False)
            CSistema.CargarRowEnControl(oRow, "Codigo", txtCodigo, False)

            ' chkTipo on means cliente and off means proveedor; Proveedor is checked second, so it
            ' wins if both flags are true, and if neither is true chkTipo keeps its previous
            ' state.
            If oRow("Cliente") Then
                chkTipo.IsOn = True
            End If

            If oRow("Proveedor") Then
                chkTipo.IsOn = False
            End If

            CSistema.CargarRowEnControl(oRow, "IDOperacion", cbxOperacion, False)
            CSistema.CargarRowEnControl(oRow, "Descripcion", txtDescripcion, False)
            CSistema.CargarRowEnControl(oRow, "Estado", chkEstado, False)

            'Botones
            EstablecerBotones(CSistema.NUMOperacionesABM.UPD)

        End If

    End Sub

    ''' <summary>
    ''' After reloading, a positive ID moves the grid to that record; with 0 the grid keeps its
    ''' default position.
    ''' </summary>
    Sub Listar(Optional ID As Integer = 0)

        'SQL
        CSistema.SqlToDataGrid(dgv, "Select * From VTipoComprobante Where IDEntidad=" & vgIDEntidad & " Order By Operacion, Descripcion", "", 30, True)

        'Ocultar
        CSistema.DataGridColumnasVisibles(dgv, {"ID", "Codigo", "Operacion", "Descripcion"})

        'Tamaño
        CSistema.DataGridColumnasBestFill(dgv, {"Descripcion"})

        'Posicionamos el registro
        If ID > 0 Then CSistema.DataGridPosicionar(dgv, ID)

    End Sub

    ''' <summary>
    ''' Clears the editors; in new mode it proposes the next ID, otherwise it relists and positions
    ''' on the highest ID.
    ''' </summary>
    Sub InicializarControles()

        'Limpiamos los controles
        CSistema.InicializaControles(vControles)

        txtDescripcion.ResetText()
        txtCodigo.ResetText()

        'Cargamos Estado por defecto
        chkEstado.IsOn = True

        If vNuevo = True Then
            ' For example, with a highest ID of 7 for this entity the field shows 8; with no rows
            ' IsNull yields 1.
            txtID.Text = CInt(CSistema.ExecuteScalar("Select IsNull(Max(ID)+1, 1) From TipoComprobante Where IDEntidad=" & vgIDEntidad & " ", "", 10, True, True))
        Else
            Listar(CSistema.ExecuteScalar("Select IsNull(Max(ID), 1) From TipoComprobante Where IDEntidad=" & vgIDEntidad & " ", "", 10, True, True))
        End If

        txtDescripcion.Focus()

    End Sub

    ''' <summary>
    ''' Validates the description, checks selection for update and delete, and asks for confirmation
    ''' before delete. It then calls SpTipoComprobante and, on success, stores the ID and either
    ''' closes in selection mode or relists.
    ''' </summary>
    Sub Procesar(ByVal Operacion As CSistema.NUMOperacionesABM)

        'VALIDAR
        If txtDescripcion.EditValue.Trim.Length = 0 Then
            MessageBox.Show("Debe ingresar una descripcion valida!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        'Controlar seleccion
        If Operacion = CSistema.NUMOperacionesABM.UPD Or Operacion = CSistema.NUMOperacionesABM.DEL Then
            If dgv.SelectedRowsCount = 0 Then
                MessageBox.Show("Seleccione un registro!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            End If
        End If

        'Validar segunda vez
        If Operacion = CSistema.NUMOperacionesABM.DEL Then
            If MessageBox.Show("Atencion! Esto eliminara permanentemente el registro. Desea continuar?", "Eliminar", MessageBoxButtons.YesNo, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.No Then
                Exit Sub
            End If
        End If

        ' For an insert this is the max+1 value that InicializarControles proposed.
        Dim IDTipoComprobante As Integer = txtID.EditValue

        'Core
        Dim param(-1) As SqlParameter

        CSistema.SetSQLParameter(param, "@ID", CStr(IDTipoComprobante), ParameterDirection.Input, 0, SqlDbType.VarChar)
        CSistema.SetSQLParameter(param, "@Codigo", txtCodigo.EditValue.ToString, ParameterDirection.Input, 0, SqlDbType.VarChar)
        ' Tipo is sent as the uppercase text of the toggle's value, and Estado as the text "True"
        ' or "False".
        CSistema.SetSQLParameter(param, "@Tipo", chkTipo.EditValue.ToString.ToUpper, ParameterDirection.Input, 0, SqlDbType.VarChar)
        CSistema.SetSQLParameter(param, "@IDOperacion", cbxOperacion.EditValue, ParameterDirection.Input)
        CSistema.SetSQLParameter(param, "@Descripcion", txtDescripcion.EditValue.ToString, ParameterDirection.Input, 0, SqlDbType.VarChar)
        CSistema.SetSQLParameter(param, "@Estado", CStr(chkEstado.IsOn), ParameterDirection.Input, 0, SqlDbType.VarChar)
        CSistema.SetSQLParameter(param, "@Operacion", Operacion.ToString, ParameterDirection.Input, 0, SqlDbType.VarChar)
        ' Output parameters; the procedure's message returns through Mensaje and is shown when
        ' execution fails.
        CSistema.SetSQLParameter(param, "@Mensaje", "", ParameterDirection.Output, 200, SqlDbType.VarChar)
        CSistema.SetSQLParameter(param, "@Procesado", "", ParameterDirection.Output, 0, SqlDbType.VarChar)

        'Ejecutar
        Dim Mensaje As String = ""
        ' On failure the form keeps its current values and button state so the user can correct
        ' them.
        If CSistema.ExecuteStoreProcedure(param, "SpTipoComprobante", False, False, Mensaje, "", True, "") = False Then
            MessageBox.Show(Mensaje, "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        'ID
        Me.IDTipoComprobante = IDTipoComprobante

        'Preguntar
        If Me.Seleccionar = True Then
            Me.Procesado = True
            Me.Close()
        End If

        'Listar
        Listar(IDTipoComprobante)

    End Sub

    ''' <summary>
    ''' CSistema enables or disables btnBotones and the controls in vControles according to the
    ''' operation.
    ''' </summary>
    Sub EstablecerBotones(ByVal Operacion As CSistema.NUMOperacionesABM)

        CSistema.ControlBotonesABM(Operacion, btnBotones, vControles)

    End Sub

    ''' <summary>
    ''' Escape closes the form; Enter moves focus to the next control.
    ''' </summary>
    Private Sub frmTipoComprobante_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyUp

        Select Case e.KeyCode

            Case Keys.[Escape]

                Me.Close()

            Case Keys.Enter

                CSistema.SelectNextControl(Me, e.KeyCode)

        End Select

    End Sub

    Private Sub btnBotones_ButtonClick(sender As System.Object, e As DevExpress.XtraBars.Docking2010.ButtonEventArgs) Handles btnBotones.ButtonClick

        ' Buttons are matched by caption text, so renaming a caption stops its case from running.
        Select Case CType(e.Button, DevExpress.XtraEditors.ButtonPanel.IBaseButton).Properties.Caption

            Case "Nuevo"

                'Establecemos los botones
                EstablecerBotones(CSistema.NUMOperacionesABM.INS)

                vNuevo = True

                InicializarControles()

            Case "Editar"

                'Establecemos los botones
                EstablecerBotones(CSistema.NUMOperacionesABM.EDIT)

                vNuevo = False

                txtDescripcion.Focus()
                txtDescripcion.SelectAll()

            Case "Guardar"

                ' vNuevo is set by Nuevo and cleared by Editar and Cancelar, so Guardar inserts
                ' only after Nuevo.
                If vNuevo = True Then
                    Procesar(CSistema.NUMOperacionesABM.INS)
                Else
                    Procesar(CSistema.NUMOperacionesABM.UPD)
                End If

            ' Discards the edits by clearing the controls, then reloads the focused row from the
            ' database.
            Case "Cancelar"


                'Establecemos los botones
                EstablecerBotones(CSistema.NUMOperacionesABM.DEL)

                vNuevo = False

                InicializarControles()
                ObtenerInformacion()

            ' Procesar asks for confirmation and exits without deleting if the user answers No.
            Case "Eliminar"

                'Establecemos los botones
                EstablecerBotones(CSistema.NUMOperacionesABM.Anular)

                Procesar(CSistema.NUMOperacionesABM.DEL)

            Case "Salir"

                Me.Close()

        End Select

    End Sub

    ''' <summary>
    ''' Each row change reloads the editors, so unsaved changes to the previous row are replaced.
    ''' </summary>
    Private Sub dgv_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles dgv.FocusedRowChanged
        ObtenerInformacion()
    End Sub

    Private Sub frmTipoComprobante_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Inicializar()
    End Sub

End Class
