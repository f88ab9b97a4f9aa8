' A vendor picker dialog that lists the vendors of the current entity, filtered by the typed text,
' and lets the user pick, create, edit or delete one. Seleccionar copies the focused row's ID and
' its full row into the public properties, sets Procesado to True and closes, so the caller reads
' IDVendedor, Vendedor and Procesado after the form closes. Administrador should be set before the
' form loads, since Inicializar reads it to hide Aceptar; it also stops Seleccionar and is sent to
' the listing procedure. After create or edit, the list is refreshed using the saved name as the
' search text.
Imports VELLETEC.MFuncionesGlobales
Imports DevExpress.XtraEditors.ButtonPanel
Imports System.Data.SqlClient

Public Class frmVendedorSeleccionar

    'CLASES
    Dim CSistema As New CSistema

    'PROPIEDADES

    Public Property IDVendedor As Integer 'ID del Vendedor seleccionado

    Public Property Vendedor As DataRow 'Vendedor seleccionado

    ''' <summary>
    ''' True only after Seleccionar succeeds; Cancelar sets it False, while Escape closes without
    ''' touching it.
    ''' </summary>
    Public Property Procesado As Boolean

    Public Property Administrador As Boolean

    Sub Inicializar()
        'El administrador no puede seleccionar un Vendedor
        If Administrador = True Then
            WindowsUIButtonPanel1.Buttons("Aceptar").Properties.Visible = False
        End If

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

        Me.ActiveControl = txtBusqueda
        txtBusqueda.Focus()
    End Sub

    ''' <summary>
    ''' Takes the ID from the focused grid row, then loads the full row from VVendedor for that ID
    ''' and the current entity, keeping the first row returned.
    ''' </summary>
    Sub Seleccionar()
        'Cargar Informacion
        If Administrador = True OrElse Not dgv.IsDataRow(dgv.FocusedRowHandle) Then Exit Sub
        Me.IDVendedor = dgv.GetRowCellValue(dgv.FocusedRowHandle, "ID")

        Me.Vendedor = CSistema.ExecuteToDataTable("Select * From VVendedor Where IDEntidad=" & vgIDEntidad & " And ID=" & Me.IDVendedor, "", 30, True, True, True)(0)

        Me.Procesado = True


        Me.Close()
    End Sub

    ''' <summary>
    ''' Fills the grid through SpVendedorListar for the current entity, sends the search text and
    ''' the Administrador flag, then sizes the Nombres column.
    ''' </summary>
    Sub Busqueda()

        Dim SQL As String

        Dim IDSucursal As Integer = 0

        If Me.chkSucursal.IsOn Then
            IDSucursal = vgIDSucursal
        End If

        ' Single quotes in the search text are doubled so that a name such as O'Neil stays inside
        ' the SQL literal; Administrador.ToString sends 'True' or 'False'.
        SQL = "Exec SpVendedorListar @IDEntidad=" & vgIDEntidad & ", @Busqueda='" & Convert.ToString(txtBusqueda.EditValue).Replace("'", "''") & "', @Administrador='" & Administrador.ToString & "' "


        CSistema.SqlToDataGrid(dgv, SQL, "", 30, True)

        CSistema.DataGridColumnasBestFill(dgv, {"Nombres"})

        dgv.Focus()

    End Sub

    Sub Cancelar()

        Me.Procesado = False

        Me.Close()

    End Sub

    ''' <summary>
    ''' Editing requires a selected row, but a new vendor does not.
    ''' </summary>
    Sub Editar(Optional Nuevo As Boolean = False)

        If Nuevo = False Then
            If dgv.SelectedRowsCount = 0 Then
                Exit Sub
            End If
        End If

        'Guardamos el ID del Vendedor
        Dim frm As New frmVendedor
        ' In VB, CInt(True) is -1, so a new vendor starts with IDVendedor -1; for an edit this 0
        ' is replaced by the focused row's ID below.
        frm.IDVendedor = CInt(Nuevo)

        If Nuevo = False Then
            frm.IDVendedor = dgv.GetDataRow(dgv.FocusedRowHandle).Item("ID")
        End If

        FGMostrarFormulario(Me, frm, "Vendedor", FormBorderStyle.None, FormStartPosition.CenterScreen, True, False, False, True)

        ' Inicializar runs again to restore the grid appearance and move focus back to the search
        ' box after the child form.
        Me.Inicializar()

        ' Searching for the name just saved brings the created or edited vendor into view.
        txtBusqueda.EditValue = frm.txtNombres.EditValue

        Me.Busqueda()

        dgv.Focus()

    End Sub

    ''' <summary>
    ''' Deletes only when exactly one row is selected and the user confirms; the ID, name, document
    ''' and reference of the focused row go to SpVendedor with operation DEL.
    ''' </summary>
    Sub Eliminar()

        'Validar
        'Verificar si hay fila(s) seleccionadas
        If dgv.SelectedRowsCount < 1 Then
            MessageBox.Show("Seleccione el vendedor que desea eliminar!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Warning)

            Exit Sub

        End If

        If dgv.SelectedRowsCount > 1 Then
            MessageBox.Show("Seleccione un solo vendedor para eliminar!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        If MessageBox.Show("Esta por eliminar permanentemente este vendedor, desea continuar?", "Atencion", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then
            Exit Sub
        End If

        Dim ID As Integer
        ID = dgv.GetFocusedRowCellValue("ID")

        Dim param(-1) As SqlParameter

        CSistema.SetSQLParameter(param, "@ID", ID, ParameterDirection.Input, 0, SqlDbType.VarChar)
        CSistema.SetSQLParameter(param, "@Nombres", dgv.GetFocusedRowCellValue("Nombres"), ParameterDirection.Input)
        CSistema.SetSQLParameter(param, "@NroDocumento", dgv.GetFocusedRowCellValue("NroDocumento"), ParameterDirection.Input)

        CSistema.SetSQLParameter(param, "@Referencia", dgv.GetFocusedRowCellValue("Referencia"), ParameterDirection.Input)

        CSistema.SetSQLParameter(param, "@Operacion", "DEL", ParameterDirection.Input, 0, SqlDbType.VarChar)
        CSistema.SetSQLParameter(param, "@Mensaje", "", ParameterDirection.Output, 200, SqlDbType.VarChar)
        CSistema.SetSQLParameter(param, "@Procesado", "", ParameterDirection.Output, 0, SqlDbType.VarChar)

        'Ejecutamos
        Dim Mensaje As String = ""
        ' On failure, the message shown is the Mensaje variable passed to the call; on success,
        ' the grid is reloaded so the deleted row disappears.
        If CSistema.ExecuteStoreProcedure(param, "SpVendedor", False, False, Mensaje, "", True, "") = False Then
            MessageBox.Show(Mensaje, "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        Me.Busqueda()
    End Sub

    Private Sub frmVendedorSeleccionar_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Inicializar()

    End Sub

    ''' <summary>
    ''' Both button panels share this handler, which dispatches on the caption text, so renaming a
    ''' caption changes which action runs.
    ''' </summary>
    Private Sub WindowsUIButtonPanel1_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.Docking2010.ButtonEventArgs) Handles WindowsUIButtonPanel1.ButtonClick, btnBotones.ButtonClick
        Dim btn As IBaseButton = e.Button
        Select Case btn.Properties.Caption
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

    Private Sub frmVendedorSeleccionar_KeyUp(sender As Object, e As KeyEventArgs) Handles Me.KeyUp

        Select Case e.KeyCode
            Case Keys.Enter
                ' Enter moves focus to the next control rather than confirming the dialog; F8 is
                ' the keyboard path for selecting.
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
                dgv.Focus()
        End Select
    End Sub

    ''' <summary>
    ''' Releasing any key on the grid, arrow keys included, selects and closes whenever exactly one
    ''' row is selected.
    ''' </summary>
    Private Sub dgv_KeyUp(sender As Object, e As KeyEventArgs) Handles dgv.KeyUp
        If dgv.SelectedRowsCount = 1 Then
            Seleccionar()
        End If
    End Sub

    Private Sub EditarToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles EditarToolStripMenuItem.Click
        Editar()
    End Sub

End Class
