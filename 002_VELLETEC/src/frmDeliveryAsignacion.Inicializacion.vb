' Sets up the form by formatting both grids in report style, filling the delivery and service
' combo boxes for the current entity, then calling Listar.
Partial Public Class frmDeliveryAsignacion
    Inherits DevExpress.XtraEditors.XtraForm


    Sub Inicializar()

        'Funciones
        CSistema.DataGridFormat(dgvAsignados, CSistema.NUMFormatoGrilla.REPORTE)
        CSistema.DataGridFormat(dgvPendiente, CSistema.NUMFormatoGrilla.REPORTE)

        CSistema.SqlToComboBox(cbxDelivery, "Select ID, Nombres From VDelivery Where IDEntidad=" & vgIDEntidad & " Order By 2", "")
        ' Only price-list products whose name contains "Delivery" are offered as services, sorted
        ' by product name.
        CSistema.SqlToComboBox(cbxServicio, "Select 'ID'=IDProducto, Producto, ListaPrecio, Precio From VProductoListaPrecio Where IDEntidad=" & vgIDEntidad & " And Producto Like '%Delivery%' Order By Producto", "")

        Listar()

    End Sub

End Class
