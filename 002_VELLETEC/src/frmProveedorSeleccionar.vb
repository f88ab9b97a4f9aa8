' Lets the user find and pick a supplier for the current entity (vgIDEntidad), and also create,
' edit or delete one. Busqueda fills the grid from SpProveedorListar using the search box text.
' Seleccionar reloads the focused supplier from VProveedor into IDProveedor and Proveedor, sets
' Procesado and closes the form. Editar and Eliminar refresh the grid through Busqueda afterwards.
' Administrador should be set before the form loads, because Inicializar reads it.
Imports System.Data.SqlClient

Public Class frmProveedorSeleccionar

    'CLASES 
    Dim CSistema As New CSistema


    'PROPIEDADES
    Public Property IDProveedor As Integer
    ''' <summary>
    ''' Full VProveedor row of the chosen supplier; only Seleccionar sets it.
    ''' </summary>
    Public Property Proveedor As DataRow
    ''' <summary>
    ''' True only after Seleccionar; Cancelar sets False, while Escape closes without changing it.
    ''' </summary>
    Public Property Procesado As Boolean
    Public Property Administrador As Boolean


    Sub Inicializar()

        ' Administrators do not get the Aceptar button.
        If Administrador = True Then
            WindowsUIButtonPanel1.Buttons("Aceptar").Properties.Visible = False
        End If

        'Formato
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

        ' Focus starts in the search box so typing can begin at once; Editar re-runs this method
        ' for the same reason.
        Me.ActiveControl = txtBusqueda
        txtBusqueda.Focus()

    End Sub

    Sub Seleccionar()

        'Recuperamos el registro seleccionado
        If Not dgv.IsDataRow(dgv.FocusedRowHandle) Then
            Exit Sub
        End If
        IDProveedor = dgv.GetRowCellValue(dgv.FocusedRowHandle, "ID")
        ' The full record is reloaded from VProveedor instead of taken from the list; (0) expects
        ' the query to return at least one row.
        Proveedor = CSistema.ExecuteToDataTable("Select * From VProveedor Where IDEntidad=" & vgIDEntidad & " And ID=" & IDProveedor, "", 30, True, True, True)(0)

        Procesado = True

        Me.Close()

    End Sub

    Sub Busqueda()

        ' Single quotes in the search text are doubled so it fits inside the quoted literal; an
        ' empty box becomes '' through & "". Administrador goes as the text True or False.
        Dim SQL As String = ""
        ' IDSucursal is always 0 here.
        Dim IDSucursal As New Integer
        IDSucursal = 0

        '@IDEntidad, @IDSucursal, @Busqueda, @Administrador

        SQL = "Exec SpProveedorListar " & _
              "@IDEntidad=" & vgIDEntidad & ", " & _
              "@IDSucursal=" & IDSucursal & ", " & _
              "@Busqueda='" & Replace(txtBusqueda.EditValue & "", "'", "''") & "', " & _
              "@Administrador='" & Administrador.ToString & "' "

        CSistema.SqlToDataGrid(dgv, SQL, "", 30, True)

        'Formato
        CSistema.DataGridColumnasBestFill(dgv, New String() {"RazonSocial"})
        dgv.Focus()

    End Sub

    Sub Cancelar()

        Procesado = False

        Me.Close()

    End Sub

    Sub Editar(Optional Nuevo As Boolean = False)

        ' Editing needs a selected row; a new supplier does not.
        If Nuevo = False Then
            If dgv.SelectedRowsCount = 0 Then
                Exit Sub
            End If
        End If

        Dim frm As New frmProveedor

        frm.Nuevo = Nuevo

        If Nuevo = False Then
            ' The ID comes from the focused row, not from the selection count checked above.
            frm.IDProveedor = dgv.GetDataRow(dgv.FocusedRowHandle)("ID")
        End If

        FGMostrarFormulario(Me, frm, "Proveedor", FormBorderStyle.None, FormStartPosition.CenterScreen, True, False, False, True)

        Inicializar()
        ' Searching by the editor's name field filters the list to the supplier just created or
        ' edited.
        txtBusqueda.EditValue = frm.txtRazonSocial.EditValue

        Busqueda()
        dgv.Focus()
    End Sub

    Sub Eliminar()

        'Seleccionar un registro
        If dgv.SelectedRowsCount < 1 Then
            MessageBox.Show("Seleccione el Proveedor que desea eliminar!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        'Un solo registro a la vez
        If dgv.SelectedRowsCount > 1 Then
            MessageBox.Show("Seleccione un solo Proveedor para eliminar!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        'Preguntar al operador
        If MessageBox.Show("Esta por eliminar permanentemente este Proveedor, desea continuar?", "Atencion", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then
            Exit Sub
        End If

        'Ejecutar Procedimiento
        Dim Mensaje As String
        Dim ID As Integer = dgv.GetFocusedRowCellValue("ID")

        Dim [ParamArray] = New SqlClient.SqlParameter() {}
        ' @ID is sent as VarChar even though ID is an Integer.
        CSistema.SetSQLParameter([ParamArray], "@ID", ID, ParameterDirection.Input, 0, SqlDbType.VarChar)
        CSistema.SetSQLParameter([ParamArray], "@RazonSocial", dgv.GetFocusedRowCellValue("RazonSocial"), ParameterDirection.Input)
        CSistema.SetSQLParameter([ParamArray], "@RUC", dgv.GetFocusedRowCellValue("RUC"), ParameterDirection.Input)
        CSistema.SetSQLParameter([ParamArray], "@Referencia", dgv.GetFocusedRowCellValue("Referencia"), ParameterDirection.Input)
        CSistema.SetSQLParameter([ParamArray], "@Operacion", "DEL", ParameterDirection.Input, 0, SqlDbType.VarChar)
        ' @Mensaje is an output of up to 200 characters; when the call returns False, Mensaje is
        ' shown to the user and the grid is not refreshed.
        CSistema.SetSQLParameter([ParamArray], "@Mensaje", "", ParameterDirection.Output, 200, SqlDbType.VarChar)
        CSistema.SetSQLParameter([ParamArray], "@Procesado", "", ParameterDirection.Output, 0, SqlDbType.VarChar)

        Mensaje = ""
        If CSistema.ExecuteStoreProcedure([ParamArray], "SpProveedor", False, False, Mensaje, "", True, "") = False Then
            MessageBox.Show(Mensaje, "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        Busqueda()

    End Sub

#Region "EVENTOS"

    Private Sub frmProveedorSeleccionar_Load(sender As Object, e As EventArgs) Handles Me.Load
        Inicializar()
    End Sub

    Private Sub WindowsUIButtonPanel1_ButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.ButtonEventArgs) Handles WindowsUIButtonPanel1.ButtonClick, btnBotones.ButtonClick

        ' Buttons from both panels are told apart by caption text, so a caption that does not
        ' match any case does nothing.
        Select Case e.Button.Properties.Caption

            Case "Aceptar"
                Seleccionar()
            Case "Cancelar"
                Cancelar()
            Case "Nuevo"
                Editar(True)
            Case "Editar"
                Editar(False)
            Case "Eliminar"
                Eliminar()

        End Select

    End Sub

    Private Sub frmProveedorSeleccionar_KeyUp(sender As Object, e As KeyEventArgs) Handles Me.KeyUp

        Select Case e.KeyCode

                'Buscamos el siguiente control
            Case Keys.Enter
                ' Enter moves to the next control, F8 selects the focused supplier and Escape
                ' closes the form.
                CSistema.SelectNextControl(Me, e.KeyCode)
            Case Keys.F8
                Me.Seleccionar()
            Case Keys.Escape
                Me.Close()

        End Select

    End Sub

    Private Sub btnBuscar_Click(sender As Object, e As EventArgs) Handles btnBuscar.Click

        Busqueda()

    End Sub

    Private Sub txtBusqueda_GotFocus(sender As Object, e As EventArgs) Handles txtBusqueda.GotFocus

        ' The search box turns green while it has focus, and all its text is selected so typing
        ' replaces it.
        txtBusqueda.BackColor = Color.GreenYellow
        txtBusqueda.SelectAll()

    End Sub

    Private Sub txtBusqueda_Leave(sender As Object, e As EventArgs) Handles txtBusqueda.Leave

        txtBusqueda.BackColor = Color.WhiteSmoke

    End Sub

    Private Sub txtBusqueda_KeyUp(sender As Object, e As KeyEventArgs) Handles txtBusqueda.KeyUp

        Select Case e.KeyCode

            Case Keys.Enter

                ' Enter in the search box runs the search and moves focus to the results.
                Busqueda()
                dgv.Focus()

            Case Else

        End Select

    End Sub

#End Region


    Private Sub EditarToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles EditarToolStripMenuItem.Click
        ' The context menu edits the focused supplier, because Nuevo defaults to False.
        Editar()
    End Sub

End Class
