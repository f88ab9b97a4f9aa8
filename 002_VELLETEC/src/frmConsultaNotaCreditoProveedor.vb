''' <summary>
''' Finds a supplier credit note (VNotaCreditoProveedor) by date range or number, with its lines (VDetalleNotaCreditoProveedor), for frmNotaCreditoProveedor,
''' with the form of frmConsultaMovimiento.
''' </summary>
Public Class frmConsultaNotaCreditoProveedor
    Inherits frmConsultaMovimiento

    Sub New()
        Consulta = "Select N.Numero, N.Comprobante, N.Fecha, 'Proveedor'=(Select P.RazonSocial From VProveedor P Where P.IDEntidad=N.IDEntidad And P.ID=N.IDProveedor), N.Observacion, N.Total, N.Anulado, N.Usuario, N.IDTransaccion From VNotaCreditoProveedor N Where N.IDEntidad=@IDEntidad"
        ColumnaAncha = "Proveedor"
        ConsultaDetalle = "Select CodigoBarra, Descripcion, Cantidad, 'Costo Uni.'=CostoUnitario, Total From VDetalleNotaCreditoProveedor Where IDEntidad=@IDEntidad And IDTransaccion=@IDTransaccion"
        ColumnaAnchaDetalle = "Descripcion"
        lblTitulo.Text = "CONSULTA DE NOTAS DE CREDITO DE PROVEEDORES"
        Name = "frmConsultaNotaCreditoProveedor"
        Text = "frmConsultaNotaCreditoProveedor"
    End Sub

End Class
