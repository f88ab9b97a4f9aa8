''' <summary>
''' Looks a product up in the generic product base (VGCadenaConexionGenerico, table Producto, kept
''' by CSistema.ProcesarBaseGenerica) by barcode or description, so frmProducto can take its
''' barcode, description, tax ("10", "5" or "0") and price.
''' </summary>
Public Class frmBuscarProducto

    ''' <summary>
    ''' CSistema is this form's own helper, used for grid formatting, the parameter list and the
    ''' query against the generic product base.
    ''' </summary>
    Dim CSistema As New CSistema

    Public Property CodigoBarra As String
    Public Property Descripcion As String
    Public Property Impuesto As String
    Public Property Precio As Decimal
    Public Property Procesado As Boolean

    Sub Inicializar()

        ' KeyPreview makes the form's KeyUp handler receive Enter, F8 and Escape even while the
        ' text box or the grid holds focus.
        Me.KeyPreview = True
        CSistema.DataGridFormat(dgv, CSistema.NUMFormatoGrilla.ABM)

        Me.ActiveControl = txtBusqueda
        txtBusqueda.Focus()

    End Sub

    Sub Busqueda()

        If txtBusqueda.Text.Trim = "" Then
            MessageBox.Show("Ingrese un codigo de barra o una descripcion para buscar!", "Atención", MessageBoxButtons.OK, MessageBoxIcon.Information)
            txtBusqueda.Focus()
            Exit Sub
        End If

        Dim param(-1) As SqlClient.SqlParameter
        ' The text is wrapped in % on both sides, so "azu" matches any barcode or description
        ' containing it, and it goes to the query as the @Busqueda parameter rather than being
        ' pasted into the SQL.
        CSistema.SetSQLParameter(param, "@Busqueda", "%" & txtBusqueda.Text.Trim & "%")

        Dim dt As DataTable = CSistema.ExecuteToDataTable("Select CodigoBarra, Descripcion, Impuesto, Precio From Producto Where CodigoBarra Like @Busqueda Or Descripcion Like @Busqueda Order By Descripcion", param, VGCadenaConexionGenerico)
        ' A Nothing result stops here without calling dtToGrid, so the grid keeps the rows of the
        ' previous search.
        If dt Is Nothing Then
            Exit Sub
        End If

        CSistema.dtToGrid(dgv, dt)
        CSistema.DataGridColumnasNumericas(dgv, {"Precio"}, False, 2)
        CSistema.DataGridColumnasBestFill(dgv, {"Descripcion"})

        ' Focus moves to the first row only when something was found; an empty result leaves focus
        ' where it was.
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

        ' Values come from the focused row, not from the selection checked above; Impuesto stays
        ' as trimmed text and Precio is converted with CDec.
        CodigoBarra = dgv.GetFocusedRowCellValue("CodigoBarra").ToString.Trim
        Descripcion = dgv.GetFocusedRowCellValue("Descripcion").ToString.Trim
        Impuesto = dgv.GetFocusedRowCellValue("Impuesto").ToString.Trim
        Precio = CDec(dgv.GetFocusedRowCellValue("Precio"))
        Procesado = True
        Me.Close()

    End Sub

    Private Sub frmBuscarProducto_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Inicializar()
    End Sub

    Private Sub frmBuscarProducto_KeyUp(sender As Object, e As KeyEventArgs) Handles MyBase.KeyUp
        Select Case e.KeyCode
            Case Keys.Enter
                ' The same Enter key searches while the text box has focus and picks the product
                ' once the grid has it.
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
