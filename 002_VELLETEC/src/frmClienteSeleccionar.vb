''' <summary>
''' A client picker and manager: Busqueda fills the grid from SpClienteListar using the search text,
''' and choosing a row sets IDCliente, loads the full record into Cliente and sets Procesado to True
''' before the form closes. Callers read IDCliente, Cliente and Procesado once the form is gone,
''' while Cancelar leaves Procesado False. From the same grid, clients can be created or edited
''' through frmCliente or deleted through SpCliente, and the search is then rerun so the grid shows
''' the change. Administrador hides the Aceptar button and, together with Venta, decides whether
''' Enter on the grid selects a client or opens it for editing.
''' </summary>
Public Class frmClienteSeleccionar

    Dim CSistema As New CSistema
    Public Property IDCliente As Integer
    Public Property [Cliente] As DataRow
    Public Property Procesado As Boolean
    Public Property Administrador As Boolean
    Public Property Venta As Boolean = False

    'FUNCIONES
    Sub Inicializar()

        ' In administrator mode the Aceptar button is hidden, though F8, and Enter on the grid
        ' when Venta is True, still select a client.
        If Administrador = True Then
            WindowsUIButtonPanel1.Buttons("Aceptar").Properties.Visible = False
        End If

        'Aspecto del Grid de Venta
        dgv.Appearance.HeaderPanel.Font = New Font(dgv.Appearance.Row.Font.Name, 11, FontStyle.Bold)
        dgv.Appearance.Row.Font = New Font(dgv.Appearance.Row.Font.Name, 10, FontStyle.Regular)
        dgv.Appearance.Row.ForeColor = Color.Black
        dgv.Appearance.Row.BackColor = Color.White
        dgv.Appearance.Row.BackColor2 = Color.White

        dgv.RowHeight = 40
        dgv.OptionsSelection.MultiSelect = False
        dgv.OptionsSelection.EnableAppearanceFocusedRow = True
        dgv.OptionsSelection.EnableAppearanceHideSelection = False
        dgv.OptionsView.ShowIndicator = False
        dgv.OptionsView.ShowVerticalLines = DevExpress.Utils.DefaultBoolean.False

        'Foco
        Me.ActiveControl = txtBusqueda
        txtBusqueda.Focus()

    End Sub
    Sub Seleccionar()

        ' Group rows and an empty grid give no data row, so nothing is chosen and the form stays
        ' open.
        If Not dgv.IsDataRow(dgv.FocusedRowHandle) Then
            Exit Sub
        End If
        IDCliente = dgv.GetRowCellValue(dgv.FocusedRowHandle, "ID")
        ' The full record is read again from VCliente, filtered by entity and ID, and the first
        ' row of the result becomes Cliente.
        Cliente = CSistema.ExecuteToDataTable("Select * From VCliente Where IDEntidad=" & vgIDEntidad & " And ID=" & IDCliente, "", 30, True, True, True)(0)
        Procesado = True
        Me.Close()

    End Sub
    Sub Busqueda()

        Dim vSQL As String

        Dim vIDSucursal As Integer = 0
        If chkSucursal.IsOn = True Then
            vIDSucursal = vgIDSucursal
        End If

        ' Single quotes in the search text are doubled so it stays inside its SQL literal, so a
        ' search for O'Brien is sent as 'O''Brien'. Administrador and the license type go as their
        ' string forms, such as 'True'.
        vSQL = "Exec SpClienteListar @IDEntidad=" & vgIDEntidad & ", @Busqueda='" & Convert.ToString(txtBusqueda.EditValue).Replace("'", "''") & "', @Administrador='" & Administrador.ToString & "', @TipoLicencia='" & vgLicenciaTipo.ToString & "' "
        CSistema.SqlToDataGrid(dgv, vSQL, "", 30, True)

        'Formato
        CSistema.DataGridColumnasBestFill(dgv, New String() {"RazonSocial"})

    End Sub
    Sub Cancelar()

        ' Procesado False tells the caller that no client was chosen.
        Procesado = False
        Me.Close()

    End Sub
    Sub Editar(Optional Nuevo As Boolean = False)

        ' A new client needs no row, but editing returns quietly when nothing is selected.
        If Nuevo = False Then
            If dgv.SelectedRowsCount = 0 Then
                Exit Sub
            End If
        End If

        Dim frm As New frmCliente
        frm.Nuevo = Nuevo

        If Nuevo = False Then
            ' The focused row supplies the ID; with MultiSelect off it is the single selected row.
            frm.IDCliente = dgv.GetDataRow(dgv.FocusedRowHandle)("ID")
        End If

        FGMostrarFormulario(Me, frm, "Cliente", FormBorderStyle.None, FormStartPosition.CenterScreen, True, True, False, True)

        ' The steps below read frm.Editado and frm.txtRazonSocial, so they need the client form to
        ' have been closed by the time this call returns. If nothing was saved, the grid is left
        ' unchanged.
        If frm.Editado = False Then
            Exit Sub
        End If

        Inicializar()

        ' Searching for the saved RazonSocial brings the new or edited client into the grid, and
        ' focus then moves there.
        txtBusqueda.EditValue = frm.txtRazonSocial.EditValue
        Busqueda()
        dgv.Focus()

    End Sub
    Sub Eliminar()

        ' Both checks together ensure that exactly one client is selected before the user is asked
        ' to confirm.
        If dgv.SelectedRowsCount < 1 Then
            MessageBox.Show("Seleccione el cliente que desea eliminar!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        If dgv.SelectedRowsCount > 1 Then
            MessageBox.Show("Seleccione un solo cliente para eliminar!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        If MessageBox.Show("Esta por eliminar permanentemente este Cliente, desea continuar?", "Atencion", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then
            Exit Sub
        End If

        Dim ID As Integer = dgv.GetFocusedRowCellValue("ID")
        ' The parameter array starts empty, with an upper bound of -1.
        Dim param(-1) As SqlClient.SqlParameter

        CSistema.SetSQLParameter(param, "@ID", ID, ParameterDirection.Input, 0, SqlDbType.VarChar)
        CSistema.SetSQLParameter(param, "@RazonSocial", dgv.GetFocusedRowCellValue("RazonSocial"), ParameterDirection.Input)
        CSistema.SetSQLParameter(param, "@RUC", dgv.GetFocusedRowCellValue("RUC"), ParameterDirection.Input)
        CSistema.SetSQLParameter(param, "@Referencia", dgv.GetFocusedRowCellValue("Referencia"), ParameterDirection.Input)
        ' The DEL operation tells SpCliente to delete; @Mensaje and @Procesado are output
        ' parameters.
        CSistema.SetSQLParameter(param, "@Operacion", "DEL", ParameterDirection.Input, 0, SqlDbType.VarChar)
        CSistema.SetSQLParameter(param, "@Mensaje", "", ParameterDirection.Output, 200, SqlDbType.VarChar)
        CSistema.SetSQLParameter(param, "@Procesado", "", ParameterDirection.Output, 0, SqlDbType.VarChar)

        Dim mensaje As String = ""
        ' When the call returns False, mensaje is shown and the grid is left as it was; otherwise
        ' the search is rerun to drop the deleted row.
        If CSistema.ExecuteStoreProcedure(param, "SpCliente", False, False, mensaje, "", True, "") = False Then
            MessageBox.Show(mensaje, "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        Busqueda()

    End Sub
    Sub Exportar()

        CSistema.ExportarGridView(GridControl1)

    End Sub

    Private Sub frmClienteSeleccionar_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Inicializar()
    End Sub
    ''' <summary>
    ''' Both button panels share this handler and pick the action by the button caption, so a
    ''' caption change breaks its action.
    ''' </summary>
    Private Sub WindowsUIButtonPanel1_ButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.ButtonEventArgs) Handles WindowsUIButtonPanel1.ButtonClick, btnBotones.ButtonClick
        Select Case e.Button.Properties.Caption
            Case "Aceptar"
                Seleccionar()
            Case "Cancelar"
                Cancelar()
            Case "Nuevo"
                Editar(True)
            Case "Editar"
                Editar()
            Case "Eliminar"
                Eliminar()
            Case "Exportar"
                Exportar()
        End Select
    End Sub
    Private Sub frmClienteSeleccionar_KeyUp(sender As Object, e As KeyEventArgs) Handles Me.KeyUp
        Select Case e.KeyCode
            Case Keys.Enter
                ' Enter moves focus to the next control rather than confirming the form.
                CSistema.SelectNextControl(Me, e.KeyCode)
            Case Keys.F8
                Seleccionar()
            Case Keys.Escape
                Me.Close()
        End Select
    End Sub
    Private Sub btnBuscar_Click(sender As Object, e As EventArgs) Handles btnBuscar.Click
        Busqueda()
    End Sub
    ''' <summary>
    ''' The search box is highlighted and its text fully selected, so typing replaces the previous
    ''' search.
    ''' </summary>
    Private Sub txtBusqueda_GotFocus(sender As Object, e As EventArgs) Handles txtBusqueda.GotFocus
        txtBusqueda.BackColor = Color.GreenYellow
        txtBusqueda.SelectAll()
    End Sub
    Private Sub txtBusqueda_Leave(sender As Object, e As EventArgs) Handles txtBusqueda.Leave
        txtBusqueda.BackColor = Color.WhiteSmoke
    End Sub
    Private Sub txtBusqueda_KeyUp(sender As Object, e As KeyEventArgs) Handles txtBusqueda.KeyUp
        Select Case e.KeyCode
            Case Keys.Enter
                Busqueda()
            Case Keys.Down
                ' Down arrow moves into the grid only when the last search returned rows.
                If dgv.RowCount > 0 Then
                    Me.ActiveControl = GridControl1
                    dgv.Focus()
                End If
        End Select
    End Sub
    Private Sub dgv_KeyUp(sender As Object, e As KeyEventArgs) Handles dgv.KeyUp
        If e.KeyCode = Keys.Enter Then
            ' Non-administrators always select on Enter. Administrators select only when Venta is
            ' True; otherwise the focused client opens for editing.
            If Administrador = True Then
                If Venta = True Then
                    Seleccionar()
                Else
                    Editar()
                End If
            Else
                Seleccionar()
            End If
        End If
    End Sub


    Private Sub EditarToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles EditarToolStripMenuItem.Click
        Editar()
    End Sub

End Class
