''' <summary>
''' User profiles (frmUsuario's Perfil; their rights are set in frmAccesoPerfil): lists VPerfil and saves through SpPerfil.
''' </summary>
Public Class frmPerfil

    'CLASES
    Dim CSistema As New CSistema

    'VARIABLES
    Dim vNuevo As Boolean
    ''' <summary>
    ''' The editable controls registered by CargarInformacion. InicializaControles and
    ''' ControlBotonesABM work on this array, so it must be filled before either runs.
    ''' </summary>
    Dim vControles() As Control

    Sub Inicializar()

        vNuevo = False

        chkEstado.IsOn = True

        CargarInformacion()

        ' CargarInformacion must run first, so that vControles already holds the description and
        ' status editors when they are reset here.
        CSistema.InicializaControles(vControles)

        EstablecerBotones(CSistema.NUMHabilitacionBotonesABM.INICIO)

        dgv.Focus()

        CSistema.DataGridFormat(dgv, CSistema.NUMFormatoGrilla.ABM)

    End Sub

    Sub CargarInformacion()

        ' An empty array on each call means a repeated load does not register the same controls
        ' twice.
        ReDim vControles(-1)
        CSistema.CargaControl(vControles, txtDescripcion)
        CSistema.CargaControl(vControles, chkEstado)

        'Listado
        Listar()

    End Sub

    ''' <summary>
    ''' The grid already holds every column of the record, so the focused row fills the editors.
    ''' </summary>
    Sub ObtenerInformacion()

        ' With no selected row the buttons return to the initial state, and the editors keep
        ' whatever they showed before.
        If dgv.SelectedRowsCount = 0 Then
            EstablecerBotones(CSistema.NUMHabilitacionBotonesABM.INICIO)
            Exit Sub
        End If

        txtID.EditValue = dgv.GetRowCellValue(dgv.FocusedRowHandle, "ID")
        txtDescripcion.EditValue = dgv.GetRowCellValue(dgv.FocusedRowHandle, "Descripcion")
        chkEstado.IsOn = CBool(dgv.GetRowCellValue(dgv.FocusedRowHandle, "Estado"))

        EstablecerBotones(CSistema.NUMOperacionesABM.UPD)

    End Sub

    ''' <summary>
    ''' Lists the entity's records by description and focuses the one with ID, if given.
    ''' </summary>
    Sub Listar(Optional ByVal ID As Integer = 0)

        ' The parameter array starts empty and SetSQLParameter appends to it. The list is limited
        ' to the current entity.
        Dim param(-1) As SqlClient.SqlParameter
        CSistema.SetSQLParameter(param, "@IDEntidad", vgIDEntidad)

        CSistema.dtToGrid(dgv, CSistema.ExecuteToDataTable("Select ID, Descripcion, Estado From VPerfil Where IDEntidad=@IDEntidad Order By Descripcion", param))
        CSistema.DataGridColumnasBestFill(dgv, {"Descripcion"})

        ' This loop refocuses the row whose ID matches. For example, Listar(5) after saving record
        ' 5 puts focus back on it. With the default ID 0, or an ID that no longer exists, no row
        ' matches and the grid keeps its own focus.
        For i As Integer = 0 To dgv.RowCount - 1
            If dgv.GetRowCellValue(i, "ID") = ID Then
                dgv.FocusedRowHandle = i
                Exit For
            End If
        Next

    End Sub

    Sub InicializarControles()

        CSistema.InicializaControles(vControles)

        txtDescripcion.ResetText()
        chkEstado.IsOn = True

        ' A new record proposes the entity's highest ID plus one, or 1 when there is none yet.
        If vNuevo = True Then
            Dim param(-1) As SqlClient.SqlParameter
            CSistema.SetSQLParameter(param, "@IDEntidad", vgIDEntidad)
            Dim dt As DataTable = CSistema.ExecuteToDataTable("Select 'ID'=IsNull(Max(ID)+1, 1) From VPerfil Where IDEntidad=@IDEntidad", param)
            ' If the query returns no row, txtID keeps its previous value.
            If dt IsNot Nothing AndAlso dt.Rows.Count > 0 Then
                txtID.EditValue = CInt(dt.Rows(0)("ID"))
            End If
        End If

        txtDescripcion.Focus()

    End Sub

    ''' <summary>
    ''' Checks run in a fixed order: a non-blank description (also needed for delete), then a
    ''' selected row for update or delete, then confirmation for delete. Only after all three pass
    ''' is SpPerfil called.
    ''' </summary>
    Sub Procesar(ByVal Operacion As CSistema.NUMOperacionesABM)

        'Descripcion
        If txtDescripcion.Text.Trim.Length = 0 Then
            MessageBox.Show("Debe ingresar una descripcion valida!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        'Editar, eliminar
        If Operacion = CSistema.NUMOperacionesABM.UPD Or Operacion = CSistema.NUMOperacionesABM.DEL Then
            If dgv.SelectedRowsCount = 0 Then
                MessageBox.Show("Seleccione un registro!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Exit Sub
            End If
        End If

        'Eliminar
        If Operacion = CSistema.NUMOperacionesABM.DEL Then
            ' The second button, No, is the default, so pressing Enter at the prompt cancels the
            ' delete.
            If MessageBox.Show("Atencion! Esto eliminara permanentemente el registro. Desea continuar?", "Eliminar", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.No Then
                Exit Sub
            End If
        End If

        ' For an insert this is the Max+1 value proposed by InicializarControles. Otherwise it is
        ' the ID loaded from the focused row.
        Dim ID As Integer = txtID.EditValue

        Dim param(-1) As SqlClient.SqlParameter
        ' Every parameter is sent as VarChar, even the ID and the Boolean status. The operation
        ' travels as its enum name, for example "INS" or "UPD".
        CSistema.SetSQLParameter(param, "@ID", ID, ParameterDirection.Input, 0, SqlDbType.VarChar)
        CSistema.SetSQLParameter(param, "@Descripcion", txtDescripcion.Text, ParameterDirection.Input, 0, SqlDbType.VarChar)
        CSistema.SetSQLParameter(param, "@Estado", chkEstado.IsOn, ParameterDirection.Input, 0, SqlDbType.VarChar)
        CSistema.SetSQLParameter(param, "@Operacion", Operacion.ToString, ParameterDirection.Input, 0, SqlDbType.VarChar)
        CSistema.SetSQLParameter(param, "@Mensaje", "", ParameterDirection.Output, 200, SqlDbType.VarChar)
        CSistema.SetSQLParameter(param, "@Procesado", "", ParameterDirection.Output, 0, SqlDbType.VarChar)

        Dim Mensaje As String = ""
        ' When the procedure reports failure, the text left in Mensaje is shown. vNuevo and the
        ' editors are left unchanged, so the user can correct the input and save again.
        If CSistema.ExecuteStoreProcedure(param, "SpPerfil", False, False, Mensaje, "", True, "") = False Then
            MessageBox.Show(Mensaje, "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        ' Only a successful save clears the new-record flag and reloads the grid focused on the
        ' saved ID.
        vNuevo = False
        Listar(ID)

    End Sub

    Sub EstablecerBotones(ByVal Operacion As CSistema.NUMOperacionesABM)

        CSistema.ControlBotonesABM(Operacion, btnBotones, vControles)

    End Sub

    Private Sub frmPerfil_KeyUp(sender As Object, e As KeyEventArgs) Handles MyBase.KeyUp

        Select Case e.KeyCode

            Case Keys.Enter
                CSistema.SelectNextControl(Me, e.KeyCode)

            Case Keys.Escape
                Me.Close()

        End Select

    End Sub

    Private Sub btnBotones_ButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.ButtonEventArgs) Handles btnBotones.ButtonClick

        ' Buttons are matched by caption text, so renaming a caption disables its branch.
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

                ' vNuevo is set only by Nuevo and cleared by Editar, Cancelar and a successful
                ' save, so it decides between insert and update.
                If vNuevo = True Then
                    Procesar(CSistema.NUMOperacionesABM.INS)
                Else
                    Procesar(CSistema.NUMOperacionesABM.UPD)
                End If

            Case "Cancelar"

                ' The editors are cleared first and then refilled from the focused row. Because
                ' vNuevo is already False, InicializarControles skips the next-ID query.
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
    ''' Every change of focused row reloads the editors and switches the buttons to update mode.
    ''' </summary>
    Private Sub dgv_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles dgv.FocusedRowChanged

        ObtenerInformacion()

    End Sub

    Private Sub frmPerfil_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Inicializar()

    End Sub

End Class
