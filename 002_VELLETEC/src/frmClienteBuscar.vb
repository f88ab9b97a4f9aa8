''' <summary>
''' Looks a taxpayer up in the RUC register (VGCadenaConexionRUC, table Cliente) by RUC or name, so
''' frmCliente can take the chosen RUC and RazonSocial.
''' </summary>
Public Class frmClienteBuscar

    Dim CSistema As New CSistema

    Public Property RUC As String
    Public Property RazonSocial As String
    Public Property Procesado As Boolean

    Sub Inicializar()

        ' KeyPreview routes Enter, F8 and Escape to the form's KeyUp handler whichever control is
        ' active.
        Me.KeyPreview = True
        CSistema.DataGridFormat(dgv, CSistema.NUMFormatoGrilla.ABM)

        Me.ActiveControl = txtBusqueda
        txtBusqueda.Focus()

    End Sub

    Sub Busqueda()

        If txtBusqueda.Text.Trim = "" Then
            MessageBox.Show("Ingrese un numero de ruc o una razon social para buscar!", "Atención", MessageBoxButtons.OK, MessageBoxIcon.Information)
            txtBusqueda.Focus()
            Exit Sub
        End If

        Dim param(-1) As SqlClient.SqlParameter
        ' The % wrapping makes the search a substring match on either RUC or name; for example,
        ' "800" finds every RUC or name containing it.
        CSistema.SetSQLParameter(param, "@Busqueda", "%" & txtBusqueda.Text.Trim & "%")

        Dim dt As DataTable = CSistema.ExecuteToDataTable("Select Ruc, RazonSocial From Cliente Where Ruc Like @Busqueda Or RazonSocial Like @Busqueda Order By RazonSocial", param, VGCadenaConexionRUC)
        ' When the query returns Nothing, the grid is left holding the previous results.
        If dt Is Nothing Then
            Exit Sub
        End If

        CSistema.dtToGrid(dgv, dt)
        CSistema.DataGridColumnasBestFill(dgv, {"RazonSocial"})

        ' Focus goes to the first result only if there is one, so an empty search leaves the user
        ' in place.
        If dt.Rows.Count > 0 Then
            dgv.FocusedRowHandle = 0
            dgv.Focus()
        End If

    End Sub

    Sub Seleccionar()

        If dgv.SelectedRowsCount = 0 Then
            MessageBox.Show("Seleccione un registro para continuar!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        ' Both values are taken from the focused row and trimmed, and Procesado tells the opener
        ' that they were filled.
        RUC = dgv.GetFocusedRowCellValue("Ruc").ToString.Trim
        RazonSocial = dgv.GetFocusedRowCellValue("RazonSocial").ToString.Trim
        Procesado = True
        Me.Close()

    End Sub

    Private Sub frmClienteBuscar_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Inicializar()
    End Sub

    Private Sub frmClienteBuscar_KeyUp(sender As Object, e As KeyEventArgs) Handles MyBase.KeyUp
        Select Case e.KeyCode
            ' Enter searches from the text box and selects from the grid, so two presses find and
            ' pick a taxpayer.
            Case Keys.Enter
                If txtBusqueda.Focused Then
                    Busqueda()
                ElseIf GridControl1.Focused Then
                    Seleccionar()
                End If
            Case Keys.F8
                Seleccionar()
            Case Keys.Escape
                Me.Close()
        End Select
    End Sub

    Private Sub btnBuscar_Click(sender As Object, e As EventArgs) Handles btnBuscar.Click
        Busqueda()
    End Sub

    Private Sub dgv_DoubleClick(sender As Object, e As EventArgs) Handles dgv.DoubleClick
        Seleccionar()
    End Sub

    Private Sub btnOpciones_ButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.ButtonEventArgs) Handles btnOpciones.ButtonClick
        Select Case e.Button.Properties.Caption
            Case "Aceptar"
                Seleccionar()
            Case "Salir"
                Me.Close()
        End Select
    End Sub

End Class
