' Lists clients whose Ruc or RazonSocial contains the search text the caller sets in the RUC or
' RazonSocial properties, and lets the user import the focused row through SpImportarClientes. On
' load, Inicializar formats the grid and fills it. Moving the focus copies the row's Ruc and name
' into txtRuc. After the form closes, the caller reads Procesado and IDCliente: Procesar sets both
' on success, and Cancelar clears Procesado.
Imports DevExpress.XtraGrid.Views.Base
Public Class frmNuevoCliente

    Dim CSistema As New CSistema
    Public Property RUC As String
    Public Property RazonSocial As String
    Public Property IDCliente As Integer
    Public Property Procesado As Boolean
    Public Property Referencia As String

    Sub Inicializar()
        Me.KeyPreview = True
        ' A new Button that is not on the form becomes the accept button, so Enter does not
        ' submit; the KeyUp handler uses Enter to move to the next control instead.
        Me.AcceptButton = New Button()
        CSistema.DataGridFormat(dgv, CSistema.NUMFormatoGrilla.ABM)

        ListarSugerencias()
    End Sub

    Sub ObtenerInformacion()
        ' Shows the focused row as "Ruc - RazonSocial", e.g. "80012345-6 - X".
        txtRuc.Text = dgv.GetFocusedRowCellValue("Ruc").ToString.Trim & " - " & dgv.GetFocusedRowCellValue("RazonSocial").ToString.Trim
    End Sub

    Sub Procesar()

        If dgv.SelectedRowsCount = 0 Then
            MessageBox.Show("Seleccione un registro para continuar!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        Dim RazonSocial As String = dgv.GetFocusedRowCellValue("RazonSocial").ToString.Trim
        Dim Ruc As String = dgv.GetFocusedRowCellValue("Ruc").ToString.Trim

        Dim SQL As String = "SpImportarClientes "
        ' Referencia is the Ruc minus its last two characters, e.g. "80012345-6" gives "80012345".
        CSistema.ConcatenarParametro(SQL, "@Referencia", Ruc.Substring(0, Ruc.Length - 2), False)
        CSistema.ConcatenarParametro(SQL, "@RUC", Ruc, False)
        CSistema.ConcatenarParametro(SQL, "@RazonSocial", RazonSocial, False)
        CSistema.ConcatenarParametro(SQL, "@IDUsuario", vgIDUsuario, False)

        Dim dt As DataTable = CSistema.ExecuteToDataTable(SQL, "", 30, True, True, True)
        If dt Is Nothing Then
            Exit Sub
        End If

        If dt.Rows.Count = 0 Then
            Exit Sub
        End If

        ' Only the first returned row is read. A False Procesado shows its Mensaje and keeps the
        ' form open so the user can choose again.
        If dt.Rows(0)("Procesado") = False Then
            MessageBox.Show(dt.Rows(0)("Mensaje"), "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        Procesado = True
        IDCliente = dt.Rows(0)("IDCliente")
        Me.Close()

    End Sub

    Sub Cancelar()
        Procesado = False
        Me.Close()
    End Sub


    Sub ListarSugerencias()

        Dim SQL As String = ""

        If RUC = "" And RazonSocial = "" Then
            MessageBox.Show("Ingrese un numero de ruc o una razon social para buscar!", "Atención", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If

        ' A non-empty RUC takes priority, and RazonSocial is then ignored.
        Select Case RUC

            Case ""

                ' Quotes are doubled so the text stays inside the SQL literal, and the % wildcards
                ' on both sides match the text anywhere in the value.
                SQL = "Select Ruc, RazonSocial From Cliente Where RazonSocial like '%" & Replace(RazonSocial, "'", "''") & "%'"

            Case Else

                SQL = "Select Ruc, RazonSocial From Cliente Where Ruc like'%" & Replace(RUC, "'", "''") & "%'"

        End Select

        Dim dt As DataTable = CSistema.ExecuteToDataTable(SQL, VGCadenaConexionRUC, 30, False, True, True)

        If dt Is Nothing Then
            Exit Sub
        End If

        CSistema.dtToGrid(dgv, dt)

        CSistema.DataGridColumnasBestFill(dgv, {"RazonSocial"})

        ' Focusing the first match leaves a row ready for Procesar.
        If dt.Rows.Count > 0 Then
            dgv.FocusedRowHandle = 0
        End If


    End Sub

    Private Sub frmNuevoCliente_KeyUp(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        If e.KeyCode = Keys.Enter Then
            CSistema.SelectNextControl(Me, e.KeyCode)
        End If
    End Sub

    Private Sub frmNuevoCliente_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Inicializar()
    End Sub

    Private Sub btnOpciones_ButtonClick(sender As System.Object, e As DevExpress.XtraBars.Docking2010.ButtonEventArgs) Handles btnOpciones.ButtonClick

        ' Buttons are matched by caption text, so both captions must stay exactly "GUARDAR" and
        ' "SALIR".
        Select Case e.Button.Properties.Caption

            Case "GUARDAR"
                Procesar()

            Case "SALIR"
                Cancelar()

        End Select

    End Sub

    Private Sub dgv_FocusedRowChanged(sender As System.Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles dgv.FocusedRowChanged
        ObtenerInformacion()
    End Sub

End Class
