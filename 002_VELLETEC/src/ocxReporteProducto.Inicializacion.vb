' Lists a product's data once the barcode control holds a valid selection: the product's ID feeds
' ListarCompra and then ListarTarjeta.
Imports System.Data.SqlClient
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraLayout
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.TextEditController
Imports DevExpress.XtraCharts
Partial Public Class ocxReporteProducto
    Inherits DevExpress.XtraEditors.XtraUserControl

    Public Sub Inicializar()
        Listando = True
        Listando = False
    End Sub

    Public Sub Listar()
        ' With no product selected, the user is warned, Listando is reset to False and neither
        ' listing runs.
        If OcxCodigoBarra1.Seleccionado = False Then
            MessageBox.Show("Seleccione correctamente un producto!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Listando = False
            Exit Sub
        End If
        ' Both listings receive the same IDProducto value.
        ListarCompra(OcxCodigoBarra1.IDProducto)
        ListarTarjeta(OcxCodigoBarra1.IDProducto)
    End Sub


End Class
