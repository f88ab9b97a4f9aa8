-- Products and stock: what the product screens and the stock reports read from the
-- stock ledger (MovimientoExistencia), stock (ExistenciaDeposito), inventories and purchases, and
-- from the tickets. Read only.

-- The stock ledger of a product (ocxReporteExtractoProducto): one row per movement with the customer
-- or supplier of its document; Saldo is the movement's net quantity (the screen runs the balance).
CREATE VIEW VExtractoMovimientoProductoDetalle AS
  SELECT M.IDEntidad, M.ID, M.IDTransaccion, M.IDProducto, M.IDDeposito, D.IDSucursal, D.Sucursal, D.`Suc-Dep` AS Deposito,
         M.Fecha, DATE_FORMAT(M.Fecha, '%H:%i:%s') AS Hora, M.Operacion AS Movimiento, M.Operacion, M.Comprobante AS NroComprobante,
         TRIM(CONCAT(M.Operacion, ' ', M.Comprobante)) AS ComprobanteRelacionado,
         COALESCE(C1.RazonSocial, C2.RazonSocial, P1.RazonSocial, P2.RazonSocial, '---') AS `Cliente/Proveedor`,
         M.Entrada, M.Salida, M.Entrada - M.Salida AS Saldo, M.CostoUnitario, M.PrecioUnitario, IFNULL(X.Fecha, M.Fecha) AS FechaOperacion
  FROM MovimientoExistencia M
  LEFT JOIN VDeposito D ON D.IDEntidad = M.IDEntidad AND D.ID = M.IDDeposito
  LEFT JOIN Transaccion X ON X.IDTransaccion = M.IDTransaccion
  LEFT JOIN Ticket T ON T.IDTransaccion = M.IDTransaccion
  LEFT JOIN Cliente C1 ON C1.IDEntidad = T.IDEntidad AND C1.ID = T.IDCliente
  LEFT JOIN NotaCredito N ON N.IDTransaccion = M.IDTransaccion
  LEFT JOIN Cliente C2 ON C2.IDEntidad = N.IDEntidad AND C2.ID = N.IDCliente
  LEFT JOIN Compra CO ON CO.IDTransaccion = M.IDTransaccion
  LEFT JOIN Proveedor P1 ON P1.IDEntidad = CO.IDEntidad AND P1.ID = CO.IDProveedor
  LEFT JOIN NotaCreditoProveedor NP ON NP.IDTransaccion = M.IDTransaccion
  LEFT JOIN Proveedor P2 ON P2.IDEntidad = NP.IDEntidad AND P2.ID = NP.IDProveedor;

-- Purchased (Entrada) and sold (Salida) units of each product line, for SpViewCompraVentaProducto:
-- purchase lines not annulled, and lines of tickets charged, on credit or invoiced.
CREATE VIEW VCompraVentaProducto AS
  SELECT D.IDEntidad, 'COMPRA' AS Movimiento, C.Fecha, C.NroComprobante AS Comprobante, C.IDSucursal, D.IDProducto,
         P.IDTipoProducto, P.Descripcion AS Producto, D.Cantidad, D.PrecioUnitario, D.Cantidad AS Entrada, 0 AS Salida,
         D.Total AS TotalCosto, CAST(0 AS DECIMAL(18,2)) AS TotalDiscriminado, CAST(0 AS DECIMAL(18,2)) AS CostoVenta
  FROM DetalleCompra D
  JOIN Compra C ON C.IDTransaccion = D.IDTransaccion
  JOIN Producto P ON P.IDEntidad = D.IDEntidad AND P.ID = D.IDProducto
  WHERE C.Eliminado = 0
  UNION ALL
  SELECT D.IDEntidad, 'VENTA', D.Fecha, CONCAT('TICKET ', D.Numero), D.IDSucursal, D.IDProducto, D.IDTipoProducto, D.Producto,
         D.Cantidad, D.PrecioUnitario, 0, D.Cantidad, 0, D.TotalDiscriminado, D.TotalCosto
  FROM VDetalleTicket D
  WHERE D.Estado IN ('Cancelado', 'Credito', 'Facturado');

DELIMITER $$

-- ocxReporteExistenciaDeposito (Listar2): stock per product and depot with its last movement (kind,
-- date, quantity) and the days since its last inventory count; Grupo is the depot, or the product's
-- classification for @Agrupado Clasificacion1 / 2 / 3.
CREATE PROCEDURE SpViewExistenciaDeposito(p_IDEntidad INT, p_IDSucursal INT, p_IDDeposito INT, p_Agrupado VARCHAR(50))
  SELECT CASE UPPER(TRIM(IFNULL(p_Agrupado, ''))) WHEN 'CLASIFICACION1' THEN E.Clasificacion1 WHEN 'CLASIFICACION2' THEN E.Clasificacion2
              WHEN 'CLASIFICACION3' THEN E.Clasificacion3 ELSE E.`Suc-Dep` END AS Grupo,
         E.CodigoBarra, E.Referencia, E.Producto, E.`Suc-Dep` AS Deposito, IFNULL(M.Operacion, '') AS `Ult. Mov.`,
         IFNULL(DATE_FORMAT(M.Fecha, '%d/%m/%Y'), '') AS Fecha, IFNULL(M.Entrada - M.Salida, 0) AS `Cant.`,
         (SELECT DATEDIFF(NOW(), MAX(I.Fecha)) FROM MovimientoExistencia I WHERE I.IDEntidad = E.IDEntidad
            AND I.IDDeposito = E.IDDeposito AND I.IDProducto = E.IDProducto AND I.Operacion = 'INVENTARIO') AS `Ult. Inventario (Dias)`,
         E.Existencia, E.IDProducto, E.IDDeposito, E.IDSucursal
  FROM VExistenciaDeposito E
  LEFT JOIN MovimientoExistencia M ON M.ID = (SELECT MAX(L.ID) FROM MovimientoExistencia L WHERE L.IDEntidad = E.IDEntidad
                                              AND L.IDDeposito = E.IDDeposito AND L.IDProducto = E.IDProducto)
  WHERE E.IDEntidad = p_IDEntidad AND (IFNULL(p_IDSucursal, 0) = 0 OR E.IDSucursal = p_IDSucursal)
    AND (IFNULL(p_IDDeposito, 0) = 0 OR E.IDDeposito = p_IDDeposito)
  ORDER BY 1, E.Producto $$

-- frmInventario2: the counts of the inventories of the dates (not annulled), one row per product:
-- stock before (Exis. Ante.), counted, the adjustment and its value at the unit cost.
CREATE PROCEDURE SpViewInventario(p_IDEntidad INT, p_Desde DATETIME, p_Hasta DATETIME)
  SELECT CONCAT('INVENTARIO ', I.Numero, ' - ', DATE_FORMAT(I.Fecha, '%d/%m/%Y'), ' - ', I.Deposito, ' - ', I.Estado) AS Grupo,
         I.Numero, DATE_FORMAT(I.Fecha, '%H:%i') AS Hora, D.CodigoBarra, D.Referencia, D.Producto, D.Sistema AS `Exis. Ante.`,
         D.Conteo, D.Diferencia AS Ajuste, D.CostoUnitario AS `Costo Uni`, D.Total, I.IDTransaccion
  FROM VInventario I JOIN VDetalleInventario D ON D.IDTransaccion = I.IDTransaccion
  WHERE I.IDEntidad = p_IDEntidad AND I.Anulado = 0 AND (p_Desde IS NULL OR I.Fecha >= p_Desde)
    AND (p_Hasta IS NULL OR I.Fecha <= p_Hasta)
  ORDER BY I.Fecha, I.Numero, D.Producto $$

-- frmProducto: a line about the product's stock in the depot and its last purchase and sale, and
-- whether its opening stock may still change (no ledger rows but 'STOCK INICIAL').
CREATE PROCEDURE SpViewProductoInformacion(p_IDEntidad INT, p_IDProducto INT, p_IDDeposito INT)
  SELECT CONCAT('Existencia: ', FORMAT(FExistenciaProducto(P.IDEntidad, P.ID, p_IDDeposito), IF(P.Kilo = 1, 3, 0), 'es_PY'),
                '  |  Ult. compra: ', IFNULL((SELECT DATE_FORMAT(MAX(M.Fecha), '%d/%m/%Y') FROM MovimientoExistencia M
                                             WHERE M.IDEntidad = P.IDEntidad AND M.IDProducto = P.ID AND M.Operacion = 'COMPRA'), '---'),
                '  |  Ult. venta: ', IFNULL((SELECT DATE_FORMAT(MAX(M.Fecha), '%d/%m/%Y') FROM MovimientoExistencia M
                                            WHERE M.IDEntidad = P.IDEntidad AND M.IDProducto = P.ID AND M.Operacion = 'VENTA'), '---')) AS Info,
         P.StockInicial,
         FBit(NOT EXISTS (SELECT 1 FROM MovimientoExistencia M WHERE M.IDEntidad = P.IDEntidad AND M.IDProducto = P.ID
                          AND M.Operacion <> 'STOCK INICIAL')) AS ModificarStockInicial
  FROM Producto P WHERE P.IDEntidad = p_IDEntidad AND P.ID = p_IDProducto $$

-- frmProductoListaPrecio: one row per product with its cost, one column per price list named with the
-- list's ID (the price of the first list is the seventh column, as the screen reads it), the profit
-- and margin on that price, and the wholesale price and quantity.
CREATE PROCEDURE SpViewProductoListaPrecio(p_IDEntidad INT)
BEGIN
  DECLARE v_Listas TEXT;
  DECLARE v_Primera INT;
  SET v_Primera = (SELECT MIN(ID) FROM ListaPrecio WHERE IDEntidad = p_IDEntidad);
  SET v_Listas = (SELECT GROUP_CONCAT(CONCAT(', (SELECT X.Precio FROM ProductoListaPrecio X WHERE X.IDEntidad = P.IDEntidad',
                                             ' AND X.IDProducto = P.ID AND X.IDListaPrecio = ', ID, ') AS `', ID, '`') ORDER BY ID SEPARATOR '')
                  FROM ListaPrecio WHERE IDEntidad = p_IDEntidad);
  SET @v_SQL = CONCAT('SELECT P.ID AS IDProducto, P.Referencia, P.CodigoBarra, P.Descripcion AS Producto, P.CostoPromedio AS Costo,',
    ' IFNULL(L.Precio, 0) - P.CostoPromedio AS Utilidad', IFNULL(v_Listas, ''),
    ', CAST(IF(P.CostoPromedio > 0, (IFNULL(L.Precio, 0) - P.CostoPromedio) * 100 / P.CostoPromedio, 100) AS DECIMAL(18,2)) AS Margen,',
    ' M.PrecioUnitario AS `Precio May.`, M.Cantidad AS `Cant. May.`',
    ' FROM Producto P',
    ' LEFT JOIN ProductoListaPrecio L ON L.IDEntidad = P.IDEntidad AND L.IDProducto = P.ID AND L.IDListaPrecio = ', IFNULL(v_Primera, 0),
    ' LEFT JOIN ProductoPrecioMayorista M ON M.IDEntidad = P.IDEntidad AND M.IDProducto = P.ID AND M.Activado = 1',
    ' WHERE P.IDEntidad = ', p_IDEntidad, ' ORDER BY P.Descripcion');
  PREPARE s FROM @v_SQL;
  EXECUTE s;
  DEALLOCATE PREPARE s;
END $$

-- frmSeleccionarPrecioEspecial: the product's packs (ProductoPrecioEspecial).
CREATE PROCEDURE SpViewProductoPrecioEspecial(p_IDEntidad INT, p_IDTransaccion INT, p_IDProducto INT)
  SELECT ID, Descripcion, Cantidad, PrecioUnitario, ROUND(Cantidad * PrecioUnitario, 2) AS Total
  FROM ProductoPrecioEspecial WHERE IDEntidad = p_IDEntidad AND IDProducto = p_IDProducto
  ORDER BY Cantidad, ID $$

-- ocxReporteProducto: COMPRA the product's purchases (Indice and Color are filled by the screen),
-- TARJETA its stock in all depots and what its tickets sold.
CREATE PROCEDURE SpViewReporteProducto(p_IDEntidad INT, p_IDProducto INT, p_Reporte VARCHAR(50))
BEGIN
  IF UPPER(TRIM(IFNULL(p_Reporte, 'COMPRA'))) = 'TARJETA' THEN
    SELECT P.ID AS IDProducto, P.Descripcion AS Producto,
           (SELECT IFNULL(SUM(E.Existencia), 0) FROM ExistenciaDeposito E WHERE E.IDEntidad = P.IDEntidad AND E.IDProducto = P.ID) AS Inventario,
           P.CostoPromedio,
           (SELECT IFNULL(SUM(D.Cantidad), 0) FROM VDetalleTicket D WHERE D.IDEntidad = P.IDEntidad AND D.IDProducto = P.ID
              AND D.Estado IN ('Cancelado', 'Credito', 'Facturado')) AS Vendido,
           (SELECT IFNULL(SUM(D.Total), 0) FROM VDetalleTicket D WHERE D.IDEntidad = P.IDEntidad AND D.IDProducto = P.ID
              AND D.Estado IN ('Cancelado', 'Credito', 'Facturado')) AS Total
    FROM Producto P WHERE P.IDEntidad = p_IDEntidad AND P.ID = p_IDProducto;
  ELSE
    SELECT 0 AS Indice, C.Fecha, C.NroComprobante AS Comprobante, IFNULL(PR.RazonSocial, '') AS Proveedor, D.Cantidad,
           D.PrecioUnitario AS Costo, D.Total, 0 AS Color
    FROM DetalleCompra D
    JOIN Compra C ON C.IDTransaccion = D.IDTransaccion
    LEFT JOIN Proveedor PR ON PR.IDEntidad = C.IDEntidad AND PR.ID = C.IDProveedor
    WHERE D.IDEntidad = p_IDEntidad AND D.IDProducto = p_IDProducto AND C.Eliminado = 0
    ORDER BY C.Fecha;
  END IF;
END $$

-- ocxReporteReposicionSugerida: per product of the depot, what its tickets took out between the dates
-- (Venta) against its stock; Sugerido = Venta - stock (a negative stock counts as 0 unless
-- @IncluirNegativos), listed when above 0 and valued at the last cost. Grupo: the classification of
-- @Grupo (CLASIFICACION1 / 2 / 3), else the depot.
CREATE PROCEDURE SpViewReposicionSugerida(p_IDEntidad INT, p_Desde DATETIME, p_Hasta DATETIME, p_IDDeposito INT, p_Grupo VARCHAR(50),
  p_IncluirNegativos TINYINT)
  SELECT CASE UPPER(TRIM(IFNULL(p_Grupo, ''))) WHEN 'CLASIFICACION1' THEN X.Clasificacion1 WHEN 'CLASIFICACION2' THEN X.Clasificacion2
              WHEN 'CLASIFICACION3' THEN X.Clasificacion3 ELSE X.Deposito END AS Grupo,
         X.IDProducto, X.IDClasificacion1, X.Clasificacion1, X.IDClasificacion2, X.Clasificacion2, X.IDClasificacion3, X.Clasificacion3,
         X.Referencia, X.CodigoBarra, X.Producto, X.Existencia AS `Existencia Acual`, X.Venta, X.Sugerido, X.Costo AS `Costo Uni.`,
         ROUND(X.Sugerido * X.Costo, 2) AS `Total Costo`
  FROM (SELECT P.ID AS IDProducto, P.IDTipoProducto AS IDClasificacion1, P.TipoProducto AS Clasificacion1, P.IDLinea AS IDClasificacion2,
               P.Linea AS Clasificacion2, P.IDSubLinea AS IDClasificacion3, P.SubLinea AS Clasificacion3, P.Referencia, P.CodigoBarra,
               P.Descripcion AS Producto, D.`Suc-Dep` AS Deposito, P.UltimoCosto AS Costo, FExistenciaProducto(P.IDEntidad, P.ID, D.ID) AS Existencia,
               V.Venta, V.Venta - IF(IFNULL(p_IncluirNegativos, 0) = 1, FExistenciaProducto(P.IDEntidad, P.ID, D.ID),
                                     GREATEST(FExistenciaProducto(P.IDEntidad, P.ID, D.ID), 0)) AS Sugerido
        FROM (SELECT M.IDProducto, SUM(M.Salida - M.Entrada) AS Venta FROM MovimientoExistencia M
              WHERE M.IDEntidad = p_IDEntidad AND M.IDDeposito = p_IDDeposito AND M.Operacion = 'VENTA'
                AND (p_Desde IS NULL OR M.Fecha >= p_Desde) AND (p_Hasta IS NULL OR M.Fecha < p_Hasta + INTERVAL 1 DAY)
              GROUP BY M.IDProducto) V
        JOIN VProducto P ON P.IDEntidad = p_IDEntidad AND P.ID = V.IDProducto
        JOIN VDeposito D ON D.IDEntidad = p_IDEntidad AND D.ID = p_IDDeposito) X
  WHERE X.Sugerido > 0
  ORDER BY 1, X.Producto $$

-- ocxReporteCompraVenta: DETALLADO each purchase (Entrada) and sale (Salida) line of the dates in date
-- order, AGRUPADO one row per product (Grupo1) with units in and out, what was bought (TotalCosto),
-- sold without tax (TotalDiscriminado) and the profit on the cost of what was sold. Saldo is run by
-- the screen.
CREATE PROCEDURE SpViewCompraVentaProducto(p_IDEntidad INT, p_DesdeCompra DATETIME, p_HastaCompra DATETIME, p_DesdeVenta DATETIME,
  p_HastaVenta DATETIME, p_Tipo VARCHAR(50), p_IDSucursal INT, p_IDTipoProducto INT)
BEGIN
  IF UPPER(TRIM(IFNULL(p_Tipo, 'DETALLADO'))) = 'AGRUPADO' THEN
    SELECT X.Producto AS Grupo1, MAX(X.Fecha) AS Fecha, SUM(X.Salida) AS Cantidad,
           CAST(IF(SUM(X.Salida) > 0, SUM(X.TotalDiscriminado) / SUM(X.Salida), 0) AS DECIMAL(18,2)) AS PrecioUnitario,
           SUM(X.Entrada) AS Entrada, SUM(X.Salida) AS Salida, CAST(0 AS DECIMAL(18,3)) AS Saldo, SUM(X.TotalCosto) AS TotalCosto,
           SUM(X.TotalDiscriminado) AS TotalDiscriminado, SUM(X.TotalDiscriminado) - SUM(X.CostoVenta) AS Utilidad,
           MAX(IF(X.Movimiento = 'COMPRA', X.Fecha, NULL)) AS FechaCompra, MAX(IF(X.Movimiento = 'VENTA', X.Fecha, NULL)) AS FechaVenta,
           p_IDEntidad AS IDEntidad, MAX(X.IDSucursal) AS IDSucursal, X.IDTipoProducto
    FROM VCompraVentaProducto X
    WHERE X.IDEntidad = p_IDEntidad AND (IFNULL(p_IDSucursal, 0) = 0 OR X.IDSucursal = p_IDSucursal)
      AND (IFNULL(p_IDTipoProducto, 0) = 0 OR X.IDTipoProducto = p_IDTipoProducto)
      AND IF(X.Movimiento = 'COMPRA', (p_DesdeCompra IS NULL OR X.Fecha >= p_DesdeCompra) AND (p_HastaCompra IS NULL OR X.Fecha < p_HastaCompra + INTERVAL 1 DAY),
             (p_DesdeVenta IS NULL OR X.Fecha >= p_DesdeVenta) AND (p_HastaVenta IS NULL OR X.Fecha < p_HastaVenta + INTERVAL 1 DAY))
    GROUP BY X.IDProducto, X.Producto, X.IDTipoProducto
    ORDER BY TotalCosto DESC, Grupo1;
  ELSE
    SELECT X.Producto AS Grupo1, X.Fecha, X.Movimiento, X.Comprobante, X.Producto, X.Cantidad, X.PrecioUnitario, X.Entrada, X.Salida,
           CAST(0 AS DECIMAL(18,3)) AS Saldo, X.TotalCosto, X.TotalDiscriminado, X.TotalDiscriminado - X.CostoVenta AS Utilidad,
           IF(X.Movimiento = 'COMPRA', X.Fecha, NULL) AS FechaCompra, IF(X.Movimiento = 'VENTA', X.Fecha, NULL) AS FechaVenta,
           X.IDEntidad, X.IDSucursal, X.IDTipoProducto
    FROM VCompraVentaProducto X
    WHERE X.IDEntidad = p_IDEntidad AND (IFNULL(p_IDSucursal, 0) = 0 OR X.IDSucursal = p_IDSucursal)
      AND (IFNULL(p_IDTipoProducto, 0) = 0 OR X.IDTipoProducto = p_IDTipoProducto)
      AND IF(X.Movimiento = 'COMPRA', (p_DesdeCompra IS NULL OR X.Fecha >= p_DesdeCompra) AND (p_HastaCompra IS NULL OR X.Fecha < p_HastaCompra + INTERVAL 1 DAY),
             (p_DesdeVenta IS NULL OR X.Fecha >= p_DesdeVenta) AND (p_HastaVenta IS NULL OR X.Fecha < p_HastaVenta + INTERVAL 1 DAY))
    ORDER BY X.Fecha, X.Movimiento;
  END IF;
END $$

DELIMITER ;
