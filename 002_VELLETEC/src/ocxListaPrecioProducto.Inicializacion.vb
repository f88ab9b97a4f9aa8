' Lists the product prices of the current entity in a grid grouped by price list, filtered by the
' list chosen in the combo box. On load, Inicializar formats the grid and fills the combo from
' VListaPrecio, then calls Listar. The combo's change event and the refresh button re-run Listar,
' while the clear button and the General check empty the combo's selection. The Listando flag is
' shared state: while it is True, Listar returns at once, so calls arriving during initialisation
' or during a listing are skipped.
Partial Public Class ocxListaPrecioProducto
    Inherits DevExpress.XtraEditors.XtraUserControl

    ''' <summary>
    ''' Fills the price lists and shows the prices of every list, grouped by list.
    ''' </summary>
    Public Sub Inicializar()

        ' Set before the combo is filled so that any Listar call it provokes returns early; the
        ' one real listing happens at the end.
        Listando = True

        CSistema.DataGridFormat(dgv, CSistema.NUMFormatoGrilla.REPORTE)

        Dim param() As SqlClient.SqlParameter = {New SqlClient.SqlParameter("@IDEntidad", SqlDbType.Int) With {.Value = vgIDEntidad}}
        CSistema.SqlToComboBox(cbxListaPrecio, CSistema.ExecuteToDataTable("Select ID, Descripcion From VListaPrecio Where IDEntidad=@IDEntidad Order By 2", param), "ID", "Descripcion")

        TipoReporte = ENUMTipoReporte.Producto

        Listando = False
        Listar()

    End Sub

    ''' <summary>
    ''' The prices of the chosen list, or of all lists when none is chosen or General is on.
    ''' </summary>
    Public Sub Listar()

        If Listando = True Then
            Exit Sub
        End If

        Listando = True

        ' Columns are dropped so the grid is rebuilt from the new table's columns on every
        ' listing.
        dgv.Columns.Clear()

        Dim param() As SqlClient.SqlParameter = {New SqlClient.SqlParameter("@IDEntidad", SqlDbType.Int) With {.Value = vgIDEntidad},
                                                New SqlClient.SqlParameter("@IDListaPrecio", SqlDbType.Int) With {.Value = If(cbxListaPrecio.EditValue, DBNull.Value)}}
        Dim dt As DataTable = CSistema.ExecuteToDataTable("Select ListaPrecio, CodigoBarra, Referencia, Producto, Precio, PrecioMinimo From VProductoListaPrecio Where IDEntidad=@IDEntidad And (@IDListaPrecio Is Null Or IDListaPrecio=@IDListaPrecio) Order By ListaPrecio, Producto", param)

        If dt IsNot Nothing Then
            CSistema.dtToGrid(dgv, dt)
            ' Grouping on ListaPrecio relies on that column name in the SELECT above.
            dgv.Columns("ListaPrecio").Group()
            dgv.ExpandAllGroups()
            CSistema.DataGridColumnasBestFill(dgv, {"Producto"})
            CSistema.DataGridColumnasNumericas(dgv, {"Precio", "PrecioMinimo"}, vgLicenciaMonedaSistema > 0, 2)
        End If

        Listando = False

    End Sub

    Private Sub ocxListaPrecioProducto_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Inicializar()
    End Sub

    Private Sub btnActualizar_Click(sender As Object, e As EventArgs) Handles btnActualizar.Click
        Listar()
    End Sub

    Private Sub btnListaPrecioNull_Click(sender As Object, e As EventArgs) Handles btnListaPrecioNull.Click
        ' Clearing EditValue raises EditValueChanged, which lists all price lists.
        cbxListaPrecio.EditValue = Nothing
    End Sub

    Private Sub cbxListaPrecio_EditValueChanged(sender As Object, e As EventArgs) Handles cbxListaPrecio.EditValueChanged
        Listar()
    End Sub

    Private Sub chkGeneral_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles chkGeneral.CheckedChanged
        If chkGeneral.Checked Then
            ' The combo is cleared before hiding it, so the listing covers every list.
            Me.cbxListaPrecio.EditValue = Nothing
            cbxListaPrecio.Visible = False
            lblListaPrecio.Visible = False
            btnListaPrecioNull.Visible = False
        Else
            cbxListaPrecio.Visible = True
            lblListaPrecio.Visible = True
            btnListaPrecioNull.Visible = True
        End If
    End Sub

    Public Enum ENUMTipoReporte As Integer
        Producto = 1
    End Enum
End Class
