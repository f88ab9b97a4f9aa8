''' <summary>
''' Maintains the Concepto records of the current entity through a grid and an edit panel. On load
''' the editable controls are registered in vControles, the grid is filled from VConcepto, and each
''' focus change on the grid reloads that row into the fields through ObtenerInformacion. The
''' toolbar captions set vNuevo, which decides whether Guardar sends INS or UPD to SpConcepto
''' through Procesar. After a successful save the grid is refilled and positioned on the saved ID.
''' When the caller set Seleccionar, the form also stores IDConcepto, sets Procesado and closes.
''' </summary>
Public Class frmConcepto
    Public Property Seleccionar As Boolean
    Public Property IDConcepto As Integer
    Public Property Procesado As Boolean
    Dim CSistema As New CSistema
    ''' <summary>
    ''' True from Nuevo until the next Editar or Cancelar; picks INS or UPD on Guardar and whether
    ''' InicializarControles proposes a new ID.
    ''' </summary>
    Dim vNuevo As Boolean
    ''' <summary>
    ''' Editable controls, rebuilt by CargarInformacion and handed to the CSistema helpers that
    ''' initialise them and enable them per button state.
    ''' </summary>
    Dim vControles() As Windows.Forms.Control

    Sub Inicializar()

        vNuevo = False
        chkEstado.IsOn = True
        ' Must run before InicializaControles, because it is what fills vControles.
        CargarInformacion()

        CSistema.InicializaControles(vControles)

        EstablecerBotones(CSistema.NUMHabilitacionBotonesABM.INICIO)

        dgv.Focus()

        CSistema.DataGridFormat(dgv, CSistema.NUMFormatoGrilla.ABM)

    End Sub

    Sub CargarInformacion()

        ' Empties the array so that repeated calls do not register the same controls twice.
        ReDim vControles(-1)

        CSistema.CargaControl(vControles, txtCodigo)
        CSistema.CargaControl(vControles, txtDescripcion)
        CSistema.CargaControl(vControles, chkEstado)

        'Listado
        Listar()

    End Sub

    Sub ObtenerInformacion()

        If dgv.SelectedRowsCount = 0 Then
            MessageBox.Show("Seleccione un registro para continuar!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            EstablecerBotones(CSistema.NUMHabilitacionBotonesABM.INICIO)
            Exit Sub
        End If

        ' Reads the focused row, which the guard above only checks against the selected-row count.
        Dim IDConcepto As Integer = dgv.GetRowCellValue(dgv.FocusedRowHandle, "ID")

        Dim dt As New DataTable
        dt = CSistema.ExecuteToDataTable("Select *  From VConcepto Where IDEntidad=" & vgIDEntidad & " And ID=" & IDConcepto)

        ' When no row matches, the fields keep whatever they showed before.
        If dt.Rows.Count > 0 Then

            Dim oRow As DataRow = dt.Rows(0)

            CSistema.CargarRowEnControl(oRow, "ID", txtID)
            CSistema.CargarRowEnControl(oRow, "Codigo", txtCodigo)
            CSistema.CargarRowEnControl(oRow, "Descripcion", txtDescripcion)
            CSistema.CargarRowEnControl(oRow, "Estado", chkEstado)

            EstablecerBotones(CSistema.NUMOperacionesABM.UPD)


        End If

    End Sub

    ''' <summary>
    ''' ID defaults to 0, meaning no repositioning; only a positive ID moves the grid focus.
    ''' </summary>
    Sub Listar(Optional ByVal ID As Integer = 0)

        CSistema.SqlToDataGrid(dgv, "Select * From VConcepto Where IDEntidad=" & vgIDEntidad & " Order By Descripcion")

        CSistema.DataGridColumnasVisibles(dgv, {"ID", "Codigo", "Descripcion"})
        CSistema.DataGridColumnasBestFill(dgv, {"Descripcion"})

        'Posicionamos el registro
        If ID > 0 Then CSistema.DataGridPosicionar(dgv, ID)

    End Sub

    Sub InicializarControles()

        CSistema.InicializaControles(vControles)

        txtDescripcion.ResetText()
        txtCodigo.ResetText()

        chkEstado.IsOn = True

        If vNuevo = True Then
            ' Proposes the next ID as the entity's highest ID plus one, or 1 when it has none;
            ' with a highest ID of 7 the field shows 8, later sent as @ID.
            txtID.Text = CInt(CSistema.ExecuteScalar("Select IsNull(Max(ID)+1, 1) From Concepto Where IDEntidad=" & vgIDEntidad & " "))
        Else
            ' Outside new mode the grid is refilled and positioned on the highest ID, or on 1 when
            ' the entity has no rows.
            Listar(CInt(CSistema.ExecuteScalar("Select IsNull(Max(ID), 1) From Concepto Where IDEntidad=" & vgIDEntidad & " ")))
        End If

        txtDescripcion.Focus()

    End Sub

    Sub Procesar(ByVal Operacion As CSistema.NUMOperacionesABM)

        'Validar
        'Descripcion
        If txtDescripcion.EditValue.Trim.Length = 0 Then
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
            ' Button2 (No) is the default, so pressing Enter keeps the record.
            If MessageBox.Show("Atencion! Esto eliminara permanentemente el registro. Desea continuar?", "Eliminar", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.No Then
                Exit Sub
            End If
        End If

        ' Taken from txtID, filled either from the loaded row or by the new-ID proposal.
        Dim ID As Integer = txtID.EditValue

        Dim param(-1) As SqlClient.SqlParameter

        CSistema.SetSQLParameter(param, "@IDEntidad", vgIDEntidad)
        CSistema.SetSQLParameter(param, "@ID", ID)
        CSistema.SetSQLParameter(param, "@Descripcion", txtDescripcion.EditValue.ToString)
        CSistema.SetSQLParameter(param, "@Codigo", txtCodigo.EditValue.ToString)
        CSistema.SetSQLParameter(param, "@Estado", chkEstado.IsOn)
        CSistema.SetSQLParameter(param, "@Operacion", Operacion.ToString)
        ' Output parameters filled by the procedure; on failure the Mensaje variable below is what
        ' the user sees.
        CSistema.SetSQLParameter(param, "@Mensaje", "", ParameterDirection.Output, 200)
        CSistema.SetSQLParameter(param, "@Procesado", "", ParameterDirection.Output)

        Dim Mensaje As String = ""
        ' On failure the method stops before relisting, so the user's input stays in the fields.
        If CSistema.ExecuteStoreProcedure(param, "SpConcepto", , , Mensaje) = False Then
            MessageBox.Show(Mensaje, "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        'Obtenemos los ID
        IDConcepto = ID

        ' In selection mode the ID is already stored in IDConcepto for the caller before the form
        ' closes.
        If Seleccionar = True Then
            Procesado = True
            Me.Close()
        End If

        Listar(ID)

    End Sub

    Sub EstablecerBotones(ByVal Operacion As CSistema.NUMOperacionesABM)

        CSistema.ControlBotonesABM(Operacion, btnBotones, vControles)

    End Sub

    Private Sub frmConcepto_KeyUp(sender As Object, e As KeyEventArgs) Handles MyBase.KeyUp

        Select Case e.KeyCode

            Case Keys.Enter
                CSistema.SelectNextControl(Me, e.KeyCode)

            Case Keys.Escape
                Me.Close()

        End Select

    End Sub

    Private Sub btnBotones_ButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.ButtonEventArgs) Handles btnBotones.ButtonClick

        ' Dispatch is by caption text, so renaming a button caption changes which branch, if any,
        ' runs.
        Select Case e.Button.Properties.Caption

            Case "Nuevo"

                EstablecerBotones(CSistema.NUMOperacionesABM.INS)
                vNuevo = True
                InicializarControles()

            Case "Editar"

                ' Only switches buttons and focus; the record loaded from the grid stays in the
                ' fields, and vNuevo False makes Guardar an update.
                EstablecerBotones(CSistema.NUMHabilitacionBotonesABM.EDITAR)
                vNuevo = False
                txtDescripcion.Focus()
                txtDescripcion.SelectAll()

            Case "Guardar"

                If vNuevo = True Then
                    Procesar(CSistema.NUMOperacionesABM.INS)
                Else
                    Procesar(CSistema.NUMOperacionesABM.UPD)
                End If

            Case "Cancelar"

                EstablecerBotones(CSistema.NUMOperacionesABM.DEL)
                vNuevo = False

                ' Clears the fields and then reloads the focused row so the stored values are
                ' shown again.
                InicializarControles()
                ObtenerInformacion()

            Case "Eliminar"

                EstablecerBotones(CSistema.NUMHabilitacionBotonesABM.ELIMINAR)
                ' Procesar asks for confirmation before anything is sent.
                Procesar(CSistema.NUMOperacionesABM.DEL)

            Case "Salir"

                Me.Close()

        End Select

    End Sub

    Private Sub dgv_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles dgv.FocusedRowChanged

        ' Every focus change overwrites the fields, including any unsaved edits.
        ObtenerInformacion()

    End Sub

    Private Sub frmConcepto_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Inicializar()
    End Sub

End Class
