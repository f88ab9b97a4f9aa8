' Handles events for a sales report user control. Date-preset buttons set the txtDesde/txtHasta
' range, and filter combos, ordering combos and report-type radios call Listar. Chart-option
' checkboxes and ranking radios call only Chart. The clear buttons empty a filter, which calls
' Listar through the shared EditValueChanged handler. TipoReporte is the shared state that the
' radio handler sets.
Option Infer On

Imports VELLETEC.VariablesGlobales
Imports VELLETEC.Restriccion
Imports DevExpress.XtraCharts
Partial Public Class ocxReporteVentaUsuario
    Inherits DevExpress.XtraEditors.XtraUserControl

    Public Enum ENUMTipoReporte As Integer
        ClienteUsuario = 1
        Usuario = 5
        Vendedor = 6
        ProductoUsuario = 7
        ''' <summary>
        ''' Producto has the same value 7 as ProductoUsuario, so any comparison against either name
        ''' matches both.
        ''' </summary>
        Producto = ProductoUsuario
        TipoCliente = 10
        ListaPrecio = 11
        Clasificacion3 = 12
        Sucursal = 20
        Caja = 21

    End Enum


    Private Sub btnSemana_Click(sender As Object, e As EventArgs) Handles btnSemana.Click
        txtDesde.EditValue = CSistema.PrimerDiaSemana
        ' Now includes the time of day, so the range ends at the current moment rather than at
        ' midnight.
        txtHasta.EditValue = Now
        Listar()
    End Sub

    Private Sub btnMes_Click(sender As Object, e As EventArgs) Handles btnMes.Click

        txtDesde.EditValue = CSistema.PrimerDiaMes
        txtHasta.EditValue = Now
        Listar()
    End Sub

    Private Sub btnEsteAño_Click(sender As Object, e As EventArgs) Handles btnEsteAño.Click
        ' Day and month are both 01, so dd/MM and MM/dd parsing give the same date, for example
        ' 01/01/2024 is January 1.
        txtDesde.EditValue = CDate("01/01/" & Now.Year)
        txtHasta.EditValue = Now
        Listar()
    End Sub

   

    Private Sub btnSucursalNull_Click(sender As Object, e As EventArgs) Handles btnSucursalNull.Click
        ' Emptying the combo raises EditValueChanged, so Listar runs through the shared handler
        ' when the value was not already empty.
        cbxSucursal.EditValue = Nothing
    End Sub

    ''' <summary>
    ''' One handler serves all four filter combos, so any filter change calls Listar.
    ''' </summary>
    Private Sub cbxSucursal_EditValueChanged(sender As Object, e As EventArgs) Handles cbxSucursal.EditValueChanged, cbxClasificacion1.EditValueChanged, cbxClasificacion2.EditValueChanged, cbxDeposito.EditValueChanged
        Listar()
    End Sub

  
    Private Sub btnDepositoNull_Click(sender As Object, e As EventArgs) Handles btnDepositoNull.Click
        cbxDeposito.EditValue = Nothing
    End Sub

    Private Sub btnClasificacion1Null_Click(sender As Object, e As EventArgs) Handles btnClasificacion1Null.Click
        cbxClasificacion1.EditValue = Nothing
    End Sub

    Private Sub btnClasificacion2Null_Click(sender As Object, e As EventArgs) Handles btnClasificacion2Null.Click
        cbxClasificacion2.EditValue = Nothing
    End Sub

  
    ''' <summary>
    ''' The branch is chosen by the current Checked state and not by sender, so the events from both
    ''' buttons on a switch lead to the same branch.
    ''' </summary>
    Private Sub rdbTipoReporte_CheckedChanged(sender As Object, e As EventArgs) Handles rdbUsuario.CheckedChanged, rdbProductoUsuario.CheckedChanged
        If rdbProductoUsuario.Checked = True Then
            TipoReporte = ENUMTipoReporte.ProductoUsuario
            Listar()
            ' The ordering controls appear only in the Usuario mode.
            cbxOrdenado.Visible = False
            cbxOrdenadoTipo.Visible = False
            lblOrdenado.Visible = False
        ElseIf rdbUsuario.Checked = True Then
            TipoReporte = ENUMTipoReporte.Usuario
            Listar()
            cbxOrdenado.Visible = True
            cbxOrdenadoTipo.Visible = True
            lblOrdenado.Visible = True
        End If
    End Sub

  

    ''' <summary>
    ''' These options call Chart without calling Listar.
    ''' </summary>
    Private Sub chkCosto_CheckedChanged(sender As Object, e As EventArgs) Handles chkCosto.CheckedChanged, chkUtilidad.CheckedChanged, chkVenta.CheckedChanged
        Chart()
    End Sub


    Private Sub dgv_EndSorting(sender As Object, e As EventArgs) Handles dgv.EndSorting

        Select Case TipoReporte
            Case ENUMTipoReporte.ProductoUsuario

            Case ENUMTipoReporte.ClienteUsuario

        End Select


    End Sub


    Private Sub rdbRanking5_CheckedChanged(sender As Object, e As EventArgs) Handles rdbRanking10.CheckedChanged, rdbRanking15.CheckedChanged, rdbRanking20.CheckedChanged, rdbRanking5.CheckedChanged
        Chart()
    End Sub


    Private Sub cbxOrdenado_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbxOrdenado.SelectedIndexChanged
        Listar()
    End Sub

    Private Sub cbxOrdenadoTipo_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbxOrdenadoTipo.SelectedIndexChanged
        Listar()
    End Sub
End Class
