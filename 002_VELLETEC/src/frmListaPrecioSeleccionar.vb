''' <summary>
''' Price list picker for the ticket (ocxTicket "L. PRECIO"). The caller reads Procesado, then
''' IDListaPrecio and ListaPrecio.
''' </summary>
Public Class frmListaPrecioSeleccionar

    ''' <summary>
    ''' The class builds its own CSistema instance and uses it for the query, the grid formatting
    ''' and reading the selected cells.
    ''' </summary>
    Dim CSistema As New CSistema

    Public Property IDListaPrecio As Integer
    Public Property ListaPrecio As String
    Public Property Procesado As Boolean

    Sub Inicializar()

        Dim param(-1) As SqlClient.SqlParameter
        CSistema.SetSQLParameter(param, "@IDEntidad", vgIDEntidad)
        ' The entity ID goes in through the @IDEntidad parameter instead of being joined into the
        ' query text, and Order By 2 sorts the lists by Descripcion.
        CSistema.dtToGrid(dgv, CSistema.ExecuteToDataTable("Select ID, Descripcion From VListaPrecio Where IDEntidad=@IDEntidad Order By 2", param))

        CSistema.DataGridFormat(dgv, CSistema.NUMFormatoGrilla.TPV)
        ' Only Descripcion is shown, but the ID column stays in the grid so that Seleccionar can
        ' read it.
        CSistema.DataGridColumnasVisibles(dgv, {"Descripcion"})
        dgv.OptionsView.ShowColumnHeaders = False

        Me.ActiveControl = GridControl1

    End Sub

    Sub Seleccionar()

        ' With no row selected, nothing happens: the form stays open and Procesado keeps its
        ' value.
        If dgv.SelectedRowsCount = 0 Then
            Exit Sub
        End If

        IDListaPrecio = CSistema.DataGridGetCellValue(dgv, "ID")
        ListaPrecio = CSistema.DataGridGetCellValue(dgv, "Descripcion")
        Procesado = True

        Me.Close()

    End Sub

    Sub Cancelar()

        Procesado = False
        Me.Close()

    End Sub

    Private Sub frmListaPrecioSeleccionar_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Inicializar()
    End Sub

    Private Sub btnAceptar_Click(sender As Object, e As EventArgs) Handles btnAceptar.Click
        Seleccionar()
    End Sub

    Private Sub btnSalir_Click(sender As Object, e As EventArgs) Handles btnSalir.Click
        Cancelar()
    End Sub

    Private Sub dgv_DoubleClick(sender As Object, e As EventArgs) Handles dgv.DoubleClick
        Seleccionar()
    End Sub

    ''' <summary>
    ''' Enter and F8 accept the focused row, and Escape cancels.
    ''' </summary>
    Private Sub frmListaPrecioSeleccionar_KeyUp(sender As Object, e As KeyEventArgs) Handles Me.KeyUp
        Select Case e.KeyCode
            Case Keys.Enter, Keys.F8
                Seleccionar()
            Case Keys.Escape
                Cancelar()
        End Select
    End Sub

End Class
