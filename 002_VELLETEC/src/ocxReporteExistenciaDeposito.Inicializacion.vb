' Sets up the stock-by-deposit report: formats the grid, fills the branch, deposit and two
' classification combos for the current entity, collapses the chart rows, restores the saved
' inventory option, then runs the first listing.
Partial Public Class ocxReporteExistenciaDeposito
    Inherits DevExpress.XtraEditors.XtraUserControl

#Region "METODOS"

    Public Sub Inicializar()

        ' Stays True until Listar returns, so the whole initial load runs with it set.
        Listando = True

        CSistema.DataGridFormat(dgv, CSistema.NUMFormatoGrilla.REPORTE)

        CSistema.SqlToComboBox(cbxSucursal, "Select ID, Descripcion From VSucursal Where IDEntidad=" & vgIDEntidad & " Order By ID", "", True)
        CSistema.SqlToComboBox(cbxDeposito, "Select ID, [Suc-Dep] From VDeposito Where IDEntidad=" & vgIDEntidad & " Order By ID", "", True)
        CSistema.SqlToComboBox(cbxClasificacion1, "Select ID, Descripcion From VTipoProducto Where IDEntidad=" & vgIDEntidad & " Order By Descripcion", "", True)
        CSistema.SqlToComboBox(cbxClasificacion2, "Select ID, Descripcion From VLinea Where IDEntidad=" & vgIDEntidad & " Order By Descripcion", "", True)

        TableLayoutPanel1.RowStyles(ROWCHART).Height = 0
        TableLayoutPanel1.RowStyles(ROWCHARTOPTION).Height = 0

        ' Falls back to index 1 when the INI file has no INVENTARIO key under this control's
        ' section.
        cbxInventarioCada.SelectedIndex = CInt(CArchivoINI.IniGet(VGArchivoINI, Me.Name, "INVENTARIO", "1"))

        rdbProducto.Checked = True

        Listar()

        Listando = False

    End Sub

#End Region

End Class
