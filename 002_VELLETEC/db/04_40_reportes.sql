-- Sales reports that no other file lists: the invoices list (ocxReporteListadoVenta, through
-- CReporte) and a pet's history (ocxReporteHistorialMascota). The other report panels read the 03_*
-- and 02_* views (VDetalleVenta, VDetalleTicket, VTicket, VReciboTicket, VTicketDelivery,
-- VExistenciaDeposito, VDetalleCompra, VDetalleMovimiento) and the other 04_* views.

-- One row per invoice with its totals from its lines (Venta / DetalleVenta).
CREATE VIEW VListadoVentas AS
  SELECT V.IDEntidad, V.IDTransaccion, V.Comprobante, V.Cliente, V.RUC, V.FechaEmision, V.NroTicket, V.Estado, V.Anulado, V.Condicion,
         V.IDSucursal, V.Sucursal, V.IDDeposito, V.Deposito, V.IDCliente, V.Usuario,
         IFNULL(SUM(D.Cantidad), 0) AS Cantidad, IFNULL(SUM(D.TotalBruto), 0) AS TotalBruto, V.TotalDescuento, V.TotalImpuesto,
         V.TotalDiscriminado, IFNULL(SUM(D.TotalCosto), 0) AS TotalCosto, V.TotalDiscriminado - IFNULL(SUM(D.TotalCosto), 0) AS Utilidad,
         V.Total
  FROM VVenta V LEFT JOIN VDetalleVenta D ON D.IDTransaccion = V.IDTransaccion
  GROUP BY V.IDTransaccion;

DELIMITER $$

-- ocxReporteHistorialMascota (HISTORIAL): what the pet's tickets of the dates took, grouped by month.
CREATE PROCEDURE SpViewMascota(p_IDEntidad INT, p_IDMascota INT, p_Desde DATETIME, p_Hasta DATETIME, p_Reporte VARCHAR(50))
  SELECT DATE_FORMAT(D.Fecha, '%Y-%m') AS Mes, D.FechaEmision, D.Numero AS Ticket, D.Producto, D.Observacion, D.Personal,
         D.Cantidad, D.PrecioUnitario, D.Total, D.Estado
  FROM VDetalleTicket D
  WHERE D.IDEntidad = p_IDEntidad AND D.IDMascota = p_IDMascota AND D.Anulado = 0
    AND (p_Desde IS NULL OR D.Fecha >= p_Desde) AND (p_Hasta IS NULL OR D.Fecha <= p_Hasta)
  ORDER BY D.Fecha, D.IDTransaccion, D.ID $$

DELIMITER ;
