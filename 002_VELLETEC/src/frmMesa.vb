''' <summary>
''' Maintains the Mesa records of the current entity (vgIDEntidad): a grid lists rows from VMesa,
''' and focusing a row reloads that record into the edit controls. The action buttons switch between
''' new and edit mode through the shared vNuevo flag and save or delete through the SpMesa stored
''' procedure. Loading the form calls Inicializar, which calls CargarInformacion first, because that
''' fills vControles before the array is handed to the control and button helpers. In selection mode
''' (Seleccionar), a successful save sets Procesado, stores the saved ID in IDTipoProducto and
''' closes the form.
''' </summary>
Public Class frmMesa

    'CLASES
    Private CSistema As New CSistema

    'VARIABLES
    Private vNuevo As Boolean
    ''' <summary>
    ''' Filled only by CargarInformacion, and then used by InicializaControles and ControlBotonesABM
    ''' to enable, disable or clear the editable controls as a group.
    ''' </summary>
    Private vControles() As Windows.Forms.Control

    ''' <summary>
    ''' When True, a successful save sets Procesado, stores the saved ID in IDTipoProducto and
    ''' closes the form, so the caller can read those two properties afterwards.
    ''' </summary>
    Public Property Seleccionar As Boolean
    Public Property IDTipoProducto As Integer
    Public Property Procesado As Boolean

    Public Sub Inicializar()

        'Controles
        vNuevo = False
        ' Must run before InicializaControles below, because it fills vControles, the array that
        ' call works on.
        CargarInformacion()

        'Foco
        CSistema.InicializaControles(vControles)
        EstablecerBotones(CSistema.NUMHabilitacionBotonesABM.INICIO)
        dgv.Focus()
        CSistema.DataGridFormat(dgv, CSistema.NUMFormatoGrilla.ABM)

    End Sub

    ''' <summary>
    ''' ReDim to an empty array, so that repeated calls rebuild the control list instead of adding
    ''' the same controls again.
    ''' </summary>
    Public Sub CargarInformacion()

        'Controles
        ReDim vControles(-1)

        'Controles
        CSistema.CargaControl(vControles, txtNumero)
        CSistema.CargaControl(vControles, cbxSalon)
        CSistema.CargaControl(vControles, txtColor)
        CSistema.CargaControl(vControles, txtSilla)
        CSistema.CargaControl(vControles, cbxVendedor)

        'Cargamos los combos
        CSistema.SqlToComboBox(cbxSalon, "Select ID, Salon From VSalon Where IDEntidad=" & vgIDEntidad & " Order By 2")
        ' Each combo gets an ID column as its value and a text column, sorted by that text (column
        ' 2).
        CSistema.SqlToComboBox(cbxVendedor, "Select ID, Nombres From VVendedor Where IDEntidad=" & vgIDEntidad & " Order By 2")
        ' Called without an ID, so the grid is not moved to any particular row.
        Listar()

    End Sub

    Public Sub ObtenerInformacion()

        ' Guards both the focus-change handler and the button handlers, which call this even when
        ' the grid is empty.
        If dgv.SelectedRowsCount = 0 Then
            MessageBox.Show("Seleccione un registro para continuar!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            EstablecerBotones(CSistema.NUMHabilitacionBotonesABM.INICIO)
            Exit Sub
        End If

        ' Only the ID is taken from the grid, and the full record is queried again from VMesa. The
        ' controls therefore show what is stored in the database, not the grid's cached values.
        Dim ID As Integer = dgv.GetRowCellValue(dgv.FocusedRowHandle, "IDMesa")

        Dim SQL As String = "Select *  From VMesa Where IDEntidad=" & vgIDEntidad & " And IDMesa=" & ID

        'Consultamos
        Dim dt As New DataTable
        dt = CSistema.ExecuteToDataTable(SQL)

        'Controles
        If dt.Rows.Count > 0 Then

            Dim Fila As DataRow = dt.Rows(0)
            'Carga de Controles
            CSistema.CargarRowEnControl(Fila, "IDMesa", txtID)
            CSistema.CargarRowEnControl(Fila, "Numero", txtNumero)
            CSistema.CargarRowEnControl(Fila, "IDSalon", cbxSalon)
            CSistema.CargarRowEnControl(Fila, "Sillas", txtSilla)
            CSistema.CargarRowEnControl(Fila, "Color", txtColor)
            CSistema.CargarRowEnControl(Fila, "IDVendedor", cbxVendedor)

            EstablecerBotones(CSistema.NUMOperacionesABM.UPD)

        End If

    End Sub

    ''' <summary>
    ''' An ID of 0 (the default) leaves the grid where it is; a positive ID moves the grid to that
    ''' record after reloading.
    ''' </summary>
    Public Sub Listar(Optional ID As Integer = 0)

        'SQL
        CSistema.SqlToDataGrid(dgv, "Select * From VMesa Where IDEntidad=" & vgIDEntidad & " Order By Salon, Numero")

        'Formato
        CSistema.DataGridColumnasVisibles(dgv, {"ID", "Numero", "Salon", "Sillas"})
        CSistema.DataGridColumnasBestFill(dgv, {"Descripcion"})

        'Posicionamos el registro
        If ID > 0 Then CSistema.DataGridPosicionar(dgv, ID)

    End Sub

    Public Sub InicializarControles()

        'Controles
        CSistema.InicializaControles(vControles)
        txtNumero.ResetText()
        cbxSalon.ResetText()


        If vNuevo = True Then
            ' New mode proposes the next ID as the entity's highest IDMesa plus one. For example,
            ' a maximum of 7 gives 8, and an entity with no rows gives 1.
            txtID.Text = CInt(CSistema.ExecuteScalar("Select IsNull(Max(IDMesa)+1, 1) From Mesa Where IDEntidad=" & vgIDEntidad & "  "))
        Else
            ' Outside new mode, the grid is reloaded and moved to the highest existing IDMesa, or
            ' to 1 when the entity has no rows.
            Listar(CSistema.ExecuteScalar("Select IsNull(Max(IDMesa), 1) From Mesa Where IDEntidad=" & vgIDEntidad & " "))
        End If

        'Foco
        txtNumero.Focus()

    End Sub

    Public Sub Procesar(Operacion As CSistema.NUMOperacionesABM)

        ' This check runs before any other and for every operation, including delete, so a blank
        ' number also blocks deleting.
        If IsNumeric(txtNumero.EditValue) = False Then
            MessageBox.Show("Debe ingresar un numero valido!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        If Operacion = CSistema.NUMOperacionesABM.UPD Or Operacion = CSistema.NUMOperacionesABM.DEL Then
            If dgv.SelectedRowsCount = 0 Then
                MessageBox.Show("Seleccione un registro!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Exit Sub
            End If
        End If


        If Operacion = CSistema.NUMOperacionesABM.DEL Then
            ' Button2 (No) is the default, so pressing Enter on the prompt cancels the delete.
            If MessageBox.Show("Atencion! Esto eliminara permanentemente el registro. Desea continuar?", "Eliminar", MessageBoxButtons.YesNo, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.No Then
                Exit Sub
            End If
        End If

        ' For an insert, this is the ID proposed in InicializarControles; for an update or delete,
        ' it is the ID loaded by ObtenerInformacion.
        Dim ID As Integer = txtID.EditValue

        'Preparar los parametros
        Dim Param(-1) As SqlClient.SqlParameter
        CSistema.SetSQLParameter(Param, "@ID", ID, ParameterDirection.Input, 0)
        CSistema.SetSQLParameter(Param, "@Numero", txtNumero.EditValue.ToString, ParameterDirection.Input, 0)
        CSistema.SetSQLParameter(Param, "@IDSalon", cbxSalon.EditValue.ToString, ParameterDirection.Input, 0)
        ' The color is stored as an ARGB integer. dgv_RowStyle and cbxSalon_EditValueChanged turn
        ' it back into a Color with Color.FromArgb.
        CSistema.SetSQLParameter(Param, "@Color", txtColor.Color.ToArgb, ParameterDirection.Input, 0)
        CSistema.SetSQLParameter(Param, "@Sillas", txtSilla.EditValue, ParameterDirection.Input)
        CSistema.SetSQLParameter(Param, "@IDVendedor", cbxVendedor.EditValue.ToString, ParameterDirection.Input, 0)

        'Opciones
        CSistema.SetSQLParameter(Param, "@Operacion", Operacion.ToString, ParameterDirection.Input, 0)

        'Mensaje
        CSistema.SetSQLParameter(Param, "@Mensaje", "", ParameterDirection.Output, 200)
        ' @Mensaje and @Procesado are output parameters filled by SpMesa; the procedure's message
        ' comes back in Mensaje.
        CSistema.SetSQLParameter(Param, "@Procesado", "", ParameterDirection.Output, 0)

        Dim Mensaje As String = ""
        Dim Error1 As String = ""

        ' When the procedure reports failure, its message is shown and the form stays in its
        ' current mode, with nothing reloaded.
        If CSistema.ExecuteStoreProcedure(Param, "SpMesa", False, False, Mensaje, Error1) = False Then
            MessageBox.Show(Mensaje, "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        'Si fuen para seleccionar 
        Me.IDTipoProducto = ID
        If Seleccionar = True Then
            Me.Procesado = True
            Me.Close()
        End If


        ' Reloads the list and moves the grid to the saved record.
        Listar(ID)


    End Sub

    Public Sub EstablecerBotones(ByVal Operacion As CSistema.NUMOperacionesABM)

        CSistema.ControlBotonesABM(Operacion, btnBotones, vControles)

    End Sub

    Private Sub frmMesa_KeyUp(sender As Object, e As KeyEventArgs) Handles Me.KeyUp

        Select Case e.KeyCode

            Case Keys.Enter

                'Next Control
                CSistema.SelectNextControl(Me, e.KeyCode)

            Case Keys.Escape
                Me.Close()

        End Select

    End Sub

    Private Sub btnBotones_ButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.ButtonEventArgs) Handles btnBotones.ButtonClick

        Select Case e.Button.Properties.Caption

            Case "Nuevo"

                EstablecerBotones(CSistema.NUMOperacionesABM.INS)
                ' vNuevo is set before InicializarControles so that it computes a fresh ID instead
                ' of repositioning the grid.
                vNuevo = True
                InicializarControles()

                If IsNumeric(cbxSalon.EditValue) = True Then
                    ' Suggests the next table number within the selected salon. For example, an
                    ' existing maximum of 4 gives 5, and a salon with no tables gives 1.
                    Dim SQL As String = "Select IsNull((Select Max(Numero)+1 From Mesa Where IDEntidad=" & vgIDEntidad & " And IDSalon=" & cbxSalon.EditValue & "), 1)"
                    Dim Numero As Integer = CSistema.ExecuteScalar(SQL)
                    txtNumero.EditValue = Numero
                End If

            Case "Editar"

                EstablecerBotones(CSistema.NUMHabilitacionBotonesABM.EDITAR)
                vNuevo = False
                txtNumero.Focus()
                txtNumero.SelectAll()

            Case "Guardar"

                If vNuevo = True Then
                    Procesar(CSistema.NUMOperacionesABM.INS)
                Else
                    Procesar(CSistema.NUMOperacionesABM.UPD)
                End If

                ' Reloads the focused record so the controls match what is stored after the save.
                ObtenerInformacion()

            Case "Cancelar"

                EstablecerBotones(CSistema.NUMOperacionesABM.DEL)
                ' Clearing vNuevo makes InicializarControles move the grid to the newest record,
                ' which ObtenerInformacion then loads into the controls.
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

    Private Sub dgv_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles dgv.FocusedRowChanged
        ' Each change of the focused row loads that record into the controls.
        ObtenerInformacion()
    End Sub

    Private Sub frmMesa_Load(sender As Object, e As System.EventArgs) Handles Me.Load
        Inicializar()
    End Sub


    Private Sub dgv_RowStyle(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowStyleEventArgs) Handles dgv.RowStyle

        Dim grid As DevExpress.XtraGrid.Views.Grid.GridView = CType(sender, DevExpress.XtraGrid.Views.Grid.GridView)

        ' Only rows with a non-negative handle get a color. The Color column's display text is
        ' read as an ARGB integer and used as the row's background.
        If e.RowHandle >= 0 Then
            Dim Campo As String = grid.GetRowCellDisplayText(e.RowHandle, grid.Columns("Color"))
            If IsNumeric(Campo) = True Then
                e.Appearance.BackColor = Color.FromArgb(CInt(Campo))
            End If
        End If

    End Sub

    Private Sub cbxSalon_EditValueChanged(sender As Object, e As EventArgs) Handles cbxSalon.EditValueChanged
        ' Only in new mode does choosing a salon copy that salon's stored color and suggest the
        ' next free table number in it. If the salon has no numeric color, the method exits before
        ' suggesting a number.
        If vNuevo = True Then

            If IsNumeric(cbxSalon.EditValue) = False Then
                Exit Sub
            End If

            'Color
            Dim Campo As String = CSistema.ExecuteScalar("Select Color From Salon Where IDEntidad=" & vgIDEntidad & " And IDSalon=" & cbxSalon.EditValue)
            If IsNumeric(Campo) = False Then
                Exit Sub
            Else
                txtColor.Color = Color.FromArgb(CInt(Campo))
            End If

            Dim SQL As String = "Select IsNull((Select Max(Numero)+1 From Mesa Where IDEntidad=" & vgIDEntidad & " And IDSalon=" & cbxSalon.EditValue & "), 1)"
            Dim Numero As Integer = CSistema.ExecuteScalar(SQL)
            txtNumero.EditValue = Numero
        End If
    End Sub

End Class
