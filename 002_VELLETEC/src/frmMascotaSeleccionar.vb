' Shows a searchable grid of Mascota records from the SpMascotaListar procedure and returns the
' chosen record to the caller, while also letting the user create, edit, delete or export entries.
' The caller sets Administrador and Venta before showing the form, and Load runs Inicializar. The
' search box drives Busqueda. Seleccionar fills IDMascota and Mascota, sets Procesado to True and
' closes; Cancelar closes with Procesado False. Editing opens frmMascota and refreshes the grid
' only when that form reports a change.
Imports DevExpress.XtraEditors

Public Class frmMascotaSeleccionar

    'CLASES
    Dim CSistema As New CSistema

    'PROPIEDADES
    Public Property IDMascota As Integer
    Public Property Mascota As DataRow
    ''' <summary>
    ''' The caller reads this after the form closes: it is True only after Seleccionar succeeds.
    ''' Closing with Escape leaves it unchanged.
    ''' </summary>
    Public Property Procesado As Boolean
    Public Property Administrador As Boolean
    ''' <summary>
    ''' Only consulted when Administrador is True, to decide whether Enter in the grid selects or
    ''' edits.
    ''' </summary>
    Public Property Venta As Boolean = False

    Sub Inicializar()

        ' Hiding Aceptar removes the button path to Seleccionar for administrators, so Enter in
        ' the grid (with Venta) or F8 remain.
        If Administrador = True Then
            WindowsUIButtonPanel1.Buttons("Aceptar").Properties.Visible = False
        End If

        ' The header font is built from the row font's family before the row font is replaced, so
        ' both end up in the same typeface at 11 and 10 points.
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

        ' Focus starts in the search box so the user can type and press Enter to search at once.
        Me.ActiveControl = txtBusqueda
        txtBusqueda.Focus()

    End Sub
    Sub Seleccionar()

        ' No rows, or a negative handle meaning no data row is focused, leaves the form open and
        ' Procesado untouched.
        If dgv.RowCount = 0 OrElse dgv.FocusedRowHandle < 0 Then Exit Sub
        IDMascota = dgv.GetRowCellValue(dgv.FocusedRowHandle, "ID")
        ' Re-reads the full record from VMascota for the current entity and the grid's ID, then
        ' keeps the first row of the result.
        Mascota = CSistema.ExecuteToDataTable("Select * From VMascota Where IDEntidad=" & vgIDEntidad & " And IDMascota=" & IDMascota, "", 30, True, True, True)(0)
        Procesado = True

        Me.Close()

    End Sub
    Sub Busqueda()

        Dim SQL As String
        Dim Sucursal As Integer = 0

        If chkSucursal.IsOn = True Then
            Sucursal = vgIDSucursal
        End If

        ' Single quotes in the search text are doubled, so O'Brien becomes O''Brien inside the
        ' literal. Administrador is sent as the text True or False.
        SQL = "Exec SpMascotaListar @IDEntidad=" & vgIDEntidad & ", @Busqueda='" & Replace(CStr(txtBusqueda.EditValue), "'", "''") & "', @Administrador='" & Administrador.ToString & "' "
        ' Rebinding replaces the grid's rows. The RazonSocial column is then stretched to fill the
        ' remaining width.
        CSistema.SqlToDataGrid(dgv, SQL, "", 30, True)

        'Formato
        CSistema.DataGridColumnasBestFill(dgv, {"RazonSocial"})


    End Sub
    Sub Cancelar()

        Procesado = False
        Me.Close()

    End Sub
    Sub Editar(Optional ByVal Nuevo As Boolean = False)

        ' A new record needs no selection; editing an existing one does.
        If Nuevo = False Then
            If dgv.SelectedRowsCount = 0 Then
                Exit Sub
            End If
        End If

        Dim frm As New frmMascota
        frm.Nuevo = Nuevo

        If Nuevo = False Then
            ' The ID comes from the focused row, which matches the selection because multi-select
            ' is turned off.
            frm.IDMascota = dgv.GetDataRow(dgv.FocusedRowHandle).Item("ID")
        End If

        FGMostrarFormulario(Me, frm, "Mascota", FormBorderStyle.None, Windows.Forms.FormStartPosition.CenterScreen, True, True, False, True)

        ' Editado is read right after the call returns. If nothing changed, the grid and focus
        ' stay as they were.
        If frm.Editado = False Then
            Exit Sub
        End If

        ' Inicializar re-applies styling and moves focus to the search box, so focus is sent back
        ' to the grid after the reload.
        Inicializar()
        Busqueda()

        dgv.Focus()

    End Sub
    Sub Eliminar()

        'Validacion
        If dgv.SelectedRowsCount < 1 Then
            MessageBox.Show("Seleccione el Mascota que desea eliminar!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        If dgv.SelectedRowsCount > 1 Then
            MessageBox.Show("Seleccione un solo Mascota para eliminar!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        If MessageBox.Show("Esta por eliminar permanentemente este Mascota, desea continuar?", "Atencion", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then
            Exit Sub
        End If

        ' The ID and the row's displayed values are taken from the focused row and passed along
        ' with the DEL operation.
        Dim ID As Integer = dgv.GetFocusedRowCellValue("ID")

        Dim param(-1) As SqlClient.SqlParameter

        'Cabecera
        CSistema.SetSQLParameter(param, "@ID", ID, ParameterDirection.Input, 0, SqlDbType.VarChar)
        CSistema.SetSQLParameter(param, "@RazonSocial", dgv.GetFocusedRowCellValue("RazonSocial"), ParameterDirection.Input)
        CSistema.SetSQLParameter(param, "@RUC", dgv.GetFocusedRowCellValue("RUC"), ParameterDirection.Input)
        CSistema.SetSQLParameter(param, "@Referencia", dgv.GetFocusedRowCellValue("Referencia"), ParameterDirection.Input)

        'Operacion
        CSistema.SetSQLParameter(param, "@Operacion", "DEL", ParameterDirection.Input, 0, SqlDbType.VarChar)
        ' The procedure reports its outcome through these outputs. Mensaje is sized to 200
        ' characters.
        CSistema.SetSQLParameter(param, "@Mensaje", "", ParameterDirection.Output, 200, SqlDbType.VarChar)
        CSistema.SetSQLParameter(param, "@Procesado", "", ParameterDirection.Output, 0, SqlDbType.VarChar)

        Dim Mensaje As String = ""
        ' On failure the procedure's message is shown and the grid is left as it was. On success
        ' the list is reloaded.
        If CSistema.ExecuteStoreProcedure(param, "SpMascota", False, False, Mensaje, "", True, "") = False Then
            MessageBox.Show(Mensaje, "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        Busqueda()

    End Sub
    Sub Exportar()

        CSistema.ExportarGridView(GridControl1)

    End Sub

    Private Sub frmMascotaSeleccionar_Load(sender As Object, e As EventArgs) Handles Me.Load

        Inicializar()

    End Sub

    ''' <summary>
    ''' Both button panels share this handler, which routes by caption text, so renaming a caption
    ''' silently disconnects its action.
    ''' </summary>
    Private Sub WindowsUIButtonPanel1_ButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.ButtonEventArgs) Handles WindowsUIButtonPanel1.ButtonClick, btnBotones.ButtonClick

        Select Case e.Button.Properties.Caption
            Case "Aceptar"
                '________________________
                Seleccionar()
            Case "Cancelar"
                '________________________
                Cancelar()
            Case "Nuevo"
                '________________________
                Editar(True)
            Case "Editar"
                '________________________
                Editar()
            Case "Eliminar"
                '______________________
                Eliminar()
            Case "Exportar"
                '______________________
                Exportar()
        End Select

    End Sub


    Private Sub frmMascotaSeleccionar_KeyUp(sender As Object, e As KeyEventArgs) Handles MyBase.KeyUp


        Select Case e.KeyCode
            ' Enter moves focus to the next control, F8 selects, and Escape closes without
            ' changing Procesado.
            Case Keys.Enter
                CSistema.SelectNextControl(Me, e.KeyCode)
            Case Keys.F8
                Seleccionar()
            Case Keys.Escape
                Me.Close()
        End Select


    End Sub

#Region "EDICION"

    Private Sub btnBuscar_Click(sender As Object, e As EventArgs) Handles btnBuscar.Click

        Busqueda()

    End Sub
    Private Sub txtBusqueda_GotFocus(sender As Object, e As EventArgs) Handles txtBusqueda.GotFocus

        ' Highlighting and selecting all text means new typing replaces the previous query.
        txtBusqueda.BackColor = Color.GreenYellow
        txtBusqueda.SelectAll()

    End Sub
    Private Sub txtBusqueda_Leave(sender As Object, e As EventArgs) Handles txtBusqueda.Leave

        txtBusqueda.BackColor = Color.WhiteSmoke

    End Sub
    Private Sub txtBusqueda_KeyUp(sender As Object, e As KeyEventArgs) Handles txtBusqueda.KeyUp

        Select Case e.KeyCode

            Case Keys.Enter
                '_____________
                Busqueda()

            Case Keys.Down
                '_____________
                If dgv.RowCount > 0 Then
                    Me.ActiveControl = GridControl1
                    dgv.Focus()
                End If

        End Select


    End Sub
    Private Sub dgv_KeyUp(sender As Object, e As KeyEventArgs) Handles dgv.KeyUp

        Select Case e.KeyCode
            Case Keys.Enter
                '----------
                If Administrador = True Then

                    'Venta
                    If Venta = True Then
                        Seleccionar()
                    Else
                        Editar()
                    End If
                Else
                    Seleccionar()
                End If

        End Select

    End Sub


#End Region


    ''' <summary>
    ''' The context-menu entry uses the same edit path as the Editar button.
    ''' </summary>
    Private Sub EditarToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles EditarToolStripMenuItem.Click
        Editar()
    End Sub

End Class
