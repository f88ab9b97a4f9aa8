''' <summary>
''' Maintains the salon records of the current entity (vgIDEntidad). A grid lists the rows of
''' VSalon, and focusing a row reloads that record into the edit controls. The button bar drives
''' new, edit, save, cancel and delete, and saves go through the stored procedure SpSalon. vNuevo
''' decides whether "Guardar" inserts or updates, so "Nuevo", "Editar" and "Cancelar" must set it
''' first. When Seleccionar is True, a successful save closes the form with Procesado set and the
''' saved ID in IDTipoProducto. Grid rows with a numeric Color value are tinted with that color.
''' </summary>
Public Class frmSalon

    Dim CSistema As New CSistema

    ''' <summary>
    ''' True only after "Nuevo" until "Editar" or "Cancelar" resets it; it selects INS over UPD on
    ''' save and the new-ID branch in InicializarControles.
    ''' </summary>
    Dim vNuevo As Boolean

    'Controles para todas las funciones
    Dim vControles() As Control

    'Properties
    Public Property Seleccionar As Boolean
    ''' <summary>
    ''' Receives the salon ID after each successful Procesar, so a caller that opened the form with
    ''' Seleccionar can read the chosen record.
    ''' </summary>
    Public Property IDTipoProducto As Integer
    Public Property Procesado As Boolean


    ''' <summary>
    ''' Runs on Load; CargarInformacion must come first because it fills vControles, which
    ''' InicializaControles and EstablecerBotones both act on.
    ''' </summary>
    Sub Inicializar()

        'Funciones del Formulario 
        vNuevo = False

        Call CargarInformacion()
        Call CSistema.InicializaControles(vControles)
        Call EstablecerBotones(CSistema.NUMHabilitacionBotonesABM.INICIO)

        'foco
        Call dgv.Focus()

        Call CSistema.DataGridFormat(dgv, CSistema.NUMFormatoGrilla.ABM)

    End Sub

    Sub CargarInformacion()

        ' Empties the control list before adding to it, so a repeated call starts from an empty
        ' list.
        ReDim vControles(-1)
        CSistema.CargaControl(vControles, txtDescripcion)
        CSistema.CargaControl(vControles, cbxSucursal)
        CSistema.CargaControl(vControles, txtColor)

        'Combos 
        CSistema.SqlToComboBox(cbxSucursal, "Select ID, Descripcion From VSucursal Where IDEntidad=" & vgIDEntidad & " Order By 2", "", True)

        Listar()

    End Sub

    ''' <summary>
    ''' Called on every focus change of the grid and after "Cancelar"; it rereads the record from
    ''' the database instead of using the grid's cached values.
    ''' </summary>
    Sub ObtenerInformacion()


        'Validar
        'Si es que selecciono un registro
        If dgv.SelectedRowsCount = 0 Then
            MessageBox.Show("Seleccione un registro para continuar!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Call EstablecerBotones(CSistema.NUMHabilitacionBotonesABM.INICIO)
            Exit Sub
        End If

        ' The check above counts selected rows, but the ID comes from the focused row.
        Dim ID As Integer = dgv.GetRowCellValue(dgv.FocusedRowHandle, "IDSalon")

        Dim dt As New DataTable
        ' If no row matches, the controls keep their previous contents and the buttons are not
        ' switched to the update state.
        dt = CSistema.ExecuteToDataTable("Select *  From VSalon Where IDEntidad=" & vgIDEntidad & " And IDSalon=" & ID, "", 30, True, True, True)

        'Obtener la informacion
        If dt.Rows.Count > 0 Then
            Dim oRow As DataRow = dt.Rows(0)

            CSistema.CargarRowEnControl(oRow, "IDSalon", txtID, False)
            CSistema.CargarRowEnControl(oRow, "Descripcion", txtDescripcion, False)
            CSistema.CargarRowEnControl(oRow, "IDSucursal", cbxSucursal, False)
            CSistema.CargarRowEnControl(oRow, "Color", txtColor, False)

            'Control de Botones
            Call EstablecerBotones(CSistema.NUMOperacionesABM.UPD)

        End If

    End Sub

    ''' <summary>
    ''' ID 0, the default, leaves the grid wherever the reload puts it; a positive ID refocuses that
    ''' salon, which in turn triggers ObtenerInformacion.
    ''' </summary>
    Sub Listar(Optional ByVal ID As Integer = 0)

        CSistema.SqlToDataGrid(dgv, "Select * From VSalon Where IDEntidad=" & vgIDEntidad & " Order By Descripcion", "", 30, True)

        'Formato de columnas
        CSistema.DataGridColumnasVisibles(dgv, {"IDSalon", "Descripcion", "Sucursal"})
        CSistema.DataGridColumnasBestFill(dgv, {"Descripcion"})

        'Posicionamos el registro
        If ID > 0 Then CSistema.DataGridPosicionar(dgv, ID)

    End Sub

    Sub InicializarControles()

        Call CSistema.InicializaControles(vControles)

        txtDescripcion.ResetText()
        cbxSucursal.ResetText()

        If vNuevo = True Then
            ' Proposes the next ID as the entity's highest plus one, e.g. 7 becomes 8, or 1 when
            ' it has no salons; this value is sent as @ID when inserting.
            txtID.Text = CInt(CSistema.ExecuteScalar("Select IsNull(Max(IDSalon)+1, 1) From Salon Where IDEntidad=" & vgIDEntidad & "  ", "", 10, True, True))
        Else
            ' Outside "Nuevo" the grid is reloaded and positioned on the highest existing ID, or
            ' on 1 when there are none.
            Call Listar(CSistema.ExecuteScalar("Select IsNull(Max(IDSalon), 1) From Salon Where IDEntidad=" & vgIDEntidad & " ", "", 10, True, True))
        End If

        Call txtDescripcion.Focus()

    End Sub

    Sub Procesar(ByVal Operacion As CSistema.NUMOperacionesABM)

        'Validar
        'Descripcion
        If txtDescripcion.EditValue.Trim.Length = 0 Then
            MessageBox.Show("Debe ingresar una descripcion valida!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        'UPDATE, DELETE
        If Operacion = CSistema.NUMOperacionesABM.UPD Or Operacion = CSistema.NUMOperacionesABM.DEL Then

            'Si selecciono un registro
            If dgv.SelectedRowsCount = 0 Then
                MessageBox.Show("Seleccione un registro!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Exit Sub
            End If

        End If

        'Eliminar
        If Operacion = CSistema.NUMOperacionesABM.DEL Then
            If MessageBox.Show("Atencion! Esto eliminara permanentemente el registro. Desea continuar?", "Eliminar", MessageBoxButtons.YesNo, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.No Then
                Exit Sub
            End If
        End If

        Dim oID As Integer
        ' For an insert this is the ID proposed in InicializarControles; otherwise it is the value
        ' loaded from the focused record.
        oID = txtID.EditValue

        Dim oSalones() As SqlClient.SqlParameter

        ReDim oSalones(-1)

        CSistema.SetSQLParameter(oSalones, "@ID", oID, ParameterDirection.Input, 0, SqlDbType.VarChar)
        CSistema.SetSQLParameter(oSalones, "@Descripcion", txtDescripcion.EditValue.ToString, ParameterDirection.Input, 0, SqlDbType.VarChar)
        CSistema.SetSQLParameter(oSalones, "@IDSucursal", cbxSucursal.EditValue.ToString, ParameterDirection.Input, 0, SqlDbType.VarChar)
        ' The color is stored as its ARGB integer, which dgv_RowStyle turns back into a color with
        ' FromArgb.
        CSistema.SetSQLParameter(oSalones, "@Color", txtColor.Color.ToArgb, ParameterDirection.Input, 0, SqlDbType.VarChar)
        CSistema.SetSQLParameter(oSalones, "@Operacion", Operacion.ToString, ParameterDirection.Input, 0, SqlDbType.VarChar)
        CSistema.SetSQLParameter(oSalones, "@Mensaje", "", ParameterDirection.Output, 200, SqlDbType.VarChar)
        CSistema.SetSQLParameter(oSalones, "@Procesado", "", ParameterDirection.Output, 0, SqlDbType.VarChar)

        Dim Mensaje As String = ""

        ' On failure the procedure's message is shown and the grid is not refreshed, so the user's
        ' input stays in place.
        If CSistema.ExecuteStoreProcedure(oSalones, "SpSalon", False, False, Mensaje, "", True, "") = False Then
            MessageBox.Show(Mensaje, "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        Me.IDTipoProducto = oID

        ' In selection mode the form closes here, but Listar below still runs on the closing form.
        If Me.Seleccionar = True Then
            Me.Procesado = True
            Me.Close()
        End If

        Call Listar(oID)

    End Sub

    ''' <summary>
    ''' Enter moves focus to the next control and Escape closes the form.
    ''' </summary>
    Private Sub frmSalon_KeyUp(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyUp

        Select Case e.KeyCode

            Case Keys.Enter
                Me.CSistema.SelectNextControl(Me, e.KeyCode)

            Case Keys.Escape
                Me.Close()

        End Select

    End Sub

#Region "BOTONES"

    Sub EstablecerBotones(ByVal Operacion As CSistema.NUMOperacionesABM)
        Call CSistema.ControlBotonesABM(Operacion, btnBotones, vControles)
    End Sub

    ''' <summary>
    ''' Dispatches on the button caption text, so a renamed caption silently stops matching its
    ''' case.
    ''' </summary>
    Private Sub btnBotones_ButtonClick(sender As System.Object, e As DevExpress.XtraBars.Docking2010.ButtonEventArgs) Handles btnBotones.ButtonClick

        Select Case e.Button.Properties.Caption

            Case "Nuevo"
                Call EstablecerBotones(CSistema.NUMOperacionesABM.INS)
                vNuevo = True
                Call InicializarControles()

            Case "Editar"
                Call EstablecerBotones(CSistema.NUMHabilitacionBotonesABM.EDITAR)
                vNuevo = False

                Call txtDescripcion.Focus()
                Call txtDescripcion.SelectAll()

            Case "Guardar"
                'Preguntar si es Insert o Update con un if
                'Agregar nuevo
                If vNuevo = True Then
                    'Procesamos informacion
                    Call Procesar(CSistema.NUMOperacionesABM.INS)
                Else
                    'Actualizamos informacion
                    Call Procesar(CSistema.NUMOperacionesABM.UPD)
                End If

            Case "Cancelar"
                Call EstablecerBotones(CSistema.NUMOperacionesABM.DEL)
                vNuevo = False

                ' With vNuevo False this reloads the grid on the highest ID; ObtenerInformacion
                ' then reloads the focused record, discarding unsaved edits.
                Call InicializarControles()
                Call ObtenerInformacion()

            Case "Eliminar"
                Call EstablecerBotones(CSistema.NUMHabilitacionBotonesABM.ELIMINAR)
                ' If the user answers No to the confirmation, Procesar exits and the buttons stay
                ' in the ELIMINAR state.
                Call Procesar(CSistema.NUMOperacionesABM.DEL)

            Case "Salir"
                Me.Close()


        End Select

    End Sub

#End Region

#Region "EVENTOS"

    Private Sub dgv_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles dgv.FocusedRowChanged
        Call ObtenerInformacion()
    End Sub

    Private Sub frmSalon_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Call Inicializar()
    End Sub

    Private Sub dgv_RowStyle(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowStyleEventArgs) Handles dgv.RowStyle
        Dim View As DevExpress.XtraGrid.Views.Grid.GridView = CType(sender, DevExpress.XtraGrid.Views.Grid.GridView)
        ' Negative handles are not data rows, so they are skipped.
        If e.RowHandle >= 0 Then
            Dim Color As String = View.GetRowCellDisplayText(e.RowHandle, View.Columns("Color"))
            ' An empty or non-numeric Color keeps the default row appearance.
            If IsNumeric(Color) = True Then
                e.Appearance.BackColor = System.Drawing.Color.FromArgb(Color)
            End If
        End If
    End Sub
    
#End Region


End Class
