' Lets the user pick an open cash session from a grid or open a new one. On load, the grid is
' filled from SpViewCaja, filtered by the global entity, user, branch and profile. If a row's
' Terminal matches the global terminal, that row is focused and selection is attempted at once.
' Selecting copies the row's hidden IDTransaccion and IDTerminal into the public properties and
' sets Seleccionado, so the caller can read them after the form closes. Cancelling closes with
' Seleccionado false.
Imports DevExpress.XtraGrid.Views.Grid

Public Class frmCajasAbiertas

    'CLASES
    Private CSistema As New CSistema

    'VARIABLES
    Public Property IDTransaccion As Integer = 0
    Public Property IDTerminal As Integer = 0
    Public Property Seleccionado As Boolean = False

    Sub Inicializar()

        'Listar
        Listar()

        'Seleccionar la caja local
        For i As Integer = 0 To dgv.RowCount - 1
            ' Only the first row whose Terminal text equals vgTerminal is focused; later matches
            ' are ignored.
            Dim Terminal As String = dgv.GetDataRow(i)("Terminal").ToString()

            If Terminal = MVariablesGlobales.vgTerminal Then
                dgv.FocusedRowHandle = i
                Seleccionar()
                Exit For
            End If

        Next

    End Sub

    Sub Listar()

        Dim SQL As String = "Exec SpViewCaja"
        CSistema.ConcatenarParametro(SQL, "@IDEntidad", CStr(vgIDEntidad), False)
        CSistema.ConcatenarParametro(SQL, "@IDUsuario", CStr(vgIDUsuario), False)
        CSistema.ConcatenarParametro(SQL, "@IDSucursal", CStr(vgIDSucursal), False)
        CSistema.ConcatenarParametro(SQL, "@IDPerfil", CStr(vgIDPerfil), False)
        CSistema.SqlToDataGrid(dgv, SQL, "", 30, True)

        'Formato
        dgv.Appearance.Row.Font = New Font(dgv.Appearance.Row.Font.Name, 10)
        dgv.Appearance.FocusedRow.Font = New Font(dgv.Appearance.Row.Font.Name, 10, FontStyle.Bold)
        dgv.RowHeight = 50
        dgv.OptionsView.ShowIndicator = False
        dgv.OptionsView.ShowHorizontalLines = DevExpress.Utils.DefaultBoolean.False
        dgv.OptionsView.ShowVerticalLines = DevExpress.Utils.DefaultBoolean.False
        dgv.OptionsView.RowAutoHeight = False

        ' These columns are only hidden, not removed, because Seleccionar still reads both values
        ' from the focused row.
        CSistema.DataGridColumnasOculas(dgv, New String() {"IDTransaccion", "IDTerminal"})
        CSistema.DataGridColumnasCentradas(dgv, New String() {"Fecha", "Hora"})
        CSistema.DataGridColumnasNumericas(dgv, New String() {"Recibido"}, True, 2)
        CSistema.DataGridColumnasNumericas(dgv, New String() {"Tickets"}, False, 2)

        dgv.BestFitColumns()

    End Sub

    Sub Seleccionar()

        'Validar
        If dgv.SelectedRowsCount = 0 Then
            Exit Sub
        End If

        'IDTransaccion
        IDTransaccion = CInt(CSistema.DataGridGetCellValue(dgv, "IDTransaccion"))

        'IDTerminal
        IDTerminal = CInt(CSistema.DataGridGetCellValue(dgv, "IDTerminal"))

        'Tipo
        Seleccionado = True

        ' The properties are set before closing so that the caller sees the chosen row once the
        ' form returns.
        Me.Close()

    End Sub

    Sub Cancelar()

        Seleccionado = False

        Me.Close()

    End Sub

    Sub Abrir()

        Dim frm As New frmApertura
        frm.IDDeposito = vgIDDeposito
        frm.IDSucursal = vgIDSucursal

        'verificar si la terminal ya se inicializo
        Dim Cerrado As Object = CSistema.ExecuteScalar("Select IsNull((Select Top(1) Cerrado From VCaja Where IDEntidad=" & CStr(vgIDEntidad) & " And IDTerminal=" & CStr(vgIDTerminal) & " Order By Apertura Desc), 'True')", "", 10, True, True)
        ' The query yields Cerrado of this terminal's latest session by Apertura, or 'True' when
        ' there is none, so a terminal with no history counts as closed and only "False" blocks a
        ' new opening.
        If Cerrado = "False" Then
            MessageBox.Show("Ya se tiene la caja abierta!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        'Mostramos
        FGMostrarFormulario(Me, frm, "Apertura", Windows.Forms.FormBorderStyle.FixedToolWindow, Windows.Forms.FormStartPosition.CenterScreen, True, False, False, True)

        ' If the opening form was dismissed without processing, the grid is left as it was.
        If frm.Procesado = False Then
            Exit Sub
        End If

        'Listar
        Listar()

    End Sub

    Private Sub frmCajasAbiertas_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        'Inicializar
        Inicializar()

    End Sub

    Private Sub btnSeleccionar_Click(sender As System.Object, e As System.EventArgs) Handles btnSeleccionar.Click
        Seleccionar()
    End Sub

    Private Sub btnCerrar_Click(sender As System.Object, e As System.EventArgs) Handles btnCerrar.Click
        Cancelar()
    End Sub

    Private Sub btnAbrir_Click(sender As System.Object, e As System.EventArgs) Handles btnAbrir.Click
        Abrir()
    End Sub

End Class
