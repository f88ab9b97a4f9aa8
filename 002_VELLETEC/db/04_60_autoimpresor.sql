-- The auto-printer (001_VELLETECTools): 002 starts it with an invoice's IDTransaccion and a
-- layout name; it fills VAutoImpresor (the invoice) and VAutoImpresorDetalle (its lines) into a data
-- set and prints them with the newest layout of that name in Informe (01_50_impresion.sql's table). Its login,
-- AutoImpresor, only reads these three objects.

-- The invoice with its issuer, stamp, customer and totals by tax rate (with tax, as printed).
CREATE VIEW VAutoImpresor AS
  SELECT V.IDEntidad, V.IDTransaccion, E.RazonSocial AS RazonSocialEmpresa, E.NombreFantasia, E.RUC AS RUCEmpresa,
         IFNULL(S.Direccion, E.Direccion) AS DireccionEmpresa, IFNULL(S.Telefono, E.Telefono) AS TelefonoEmpresa, V.Sucursal,
         V.TipoComprobante, V.Comprobante, V.Timbrado, P.InicioVigencia, V.VencimientoTimbrado, V.FechaEmision, V.Fec AS Fecha, V.Hora,
         V.CreditoContado AS Condicion, V.FechaVencimiento, V.IDCliente, V.Cliente, V.RUC, V.Direccion, V.Telefono, V.Email,
         IFNULL(I.Exento, 0) AS Exento, IFNULL(I.Gravado5, 0) AS Gravado5, IFNULL(I.Gravado10, 0) AS Gravado10,
         IFNULL(I.IVA5, 0) AS IVA5, IFNULL(I.IVA10, 0) AS IVA10, V.TotalImpuesto AS TotalIVA, V.TotalDescuento, V.Total,
         V.Observacion, V.Usuario, V.NroTicket, V.Estado
  FROM VVenta V
  JOIN Entidad E ON E.IDEntidad = V.IDEntidad
  LEFT JOIN Sucursal S ON S.IDEntidad = V.IDEntidad AND S.ID = V.IDSucursal
  LEFT JOIN PuntoExpedicion P ON P.IDEntidad = V.IDEntidad AND P.ID = V.IDPuntoExpedicion
  LEFT JOIN (SELECT D.IDTransaccion,
                    SUM(IF(M.FactorDiscriminado = 1, D.Total, 0)) AS Exento,
                    SUM(IF(ROUND((M.FactorDiscriminado - 1) * 100) = 5, D.Total, 0)) AS Gravado5,
                    SUM(IF(ROUND((M.FactorDiscriminado - 1) * 100) = 10, D.Total, 0)) AS Gravado10,
                    SUM(IF(ROUND((M.FactorDiscriminado - 1) * 100) = 5, D.TotalImpuesto, 0)) AS IVA5,
                    SUM(IF(ROUND((M.FactorDiscriminado - 1) * 100) = 10, D.TotalImpuesto, 0)) AS IVA10
             FROM DetalleImpuesto D JOIN Impuesto M ON M.IDEntidad = D.IDEntidad AND M.ID = D.IDImpuesto
             GROUP BY D.IDTransaccion) I ON I.IDTransaccion = V.IDTransaccion;

-- Its lines: the line total in the column of its tax rate.
CREATE VIEW VAutoImpresorDetalle AS
  SELECT D.IDEntidad, D.IDTransaccion, D.ID, D.IDProducto, D.CodigoBarra, D.Referencia, D.Descripcion, D.Cantidad,
         D.PrecioUnitario - D.DescuentoUnitario AS PrecioUnitario, D.DescuentoUnitario, D.`Ref Imp` AS Impuesto,
         IF(M.FactorDiscriminado = 1, D.Total, 0) AS Exenta,
         IF(ROUND((M.FactorDiscriminado - 1) * 100) = 5, D.Total, 0) AS Gravada5,
         IF(ROUND((M.FactorDiscriminado - 1) * 100) = 10, D.Total, 0) AS Gravada10, D.Total
  FROM VDetalleVenta D JOIN Impuesto M ON M.IDEntidad = D.IDEntidad AND M.ID = D.IDImpuesto;
