-- Sales, invoices (Venta) and credit notes (NotaCredito). A charged or credit ticket is
-- invoiced by SpTicket FACTURAR: the sale takes its number from the point of issue (ProximoNumero,
-- or the number typed for a pre-printed form), copies the ticket's lines with their totals into
-- DetalleVenta and writes its tax totals into 01_40_impuestos_monedas.sql's DetalleImpuesto (SpVentaTotalizar).
-- A credit note (SpNotaCredito INS, SpNotaCreditoDetalle per line, PROCESAR) gives the stock back
-- to the depot of each line ('NOTA CREDITO') and lowers what a credit sale still owes.
-- Also here, because they show the sale's number: VTicket and VTicketDelivery.

CREATE TABLE Venta (
  IDTransaccion INT NOT NULL PRIMARY KEY,
  IDEntidad INT NOT NULL,
  Numero INT NOT NULL,
  IDPuntoExpedicion INT NULL,
  IDTipoComprobante INT NULL,
  NroComprobante INT NOT NULL DEFAULT 0,
  Comprobante VARCHAR(50) NOT NULL DEFAULT '',    -- 001-001-0000001
  Timbrado VARCHAR(20) NOT NULL DEFAULT '',
  IDSucursal INT NULL,
  IDDeposito INT NULL,
  IDTerminal INT NULL,
  IDTransaccionCaja INT NULL,
  IDCliente INT NOT NULL,
  Telefono VARCHAR(100) NOT NULL DEFAULT '',
  Direccion VARCHAR(200) NOT NULL DEFAULT '',
  Email VARCHAR(200) NOT NULL DEFAULT '',
  FechaEmision DATETIME NOT NULL,
  Credito BIT(1) NOT NULL DEFAULT 0,
  FechaVencimiento DATETIME NULL,
  Total DECIMAL(18,2) NOT NULL DEFAULT 0,
  TotalImpuesto DECIMAL(18,2) NOT NULL DEFAULT 0,
  TotalDiscriminado DECIMAL(18,2) NOT NULL DEFAULT 0,
  TotalDescuento DECIMAL(18,2) NOT NULL DEFAULT 0,
  Saldo DECIMAL(18,2) NOT NULL DEFAULT 0,
  IDMonedaSistema INT NULL,
  Cotizacion DECIMAL(18,4) NOT NULL DEFAULT 1,
  Observacion VARCHAR(500) NOT NULL DEFAULT '',
  Anulado BIT(1) NOT NULL DEFAULT 0,
  FechaAnulacion DATETIME NULL,
  IDUsuarioAnulacion INT NULL,
  ObservacionAnulacion VARCHAR(500) NOT NULL DEFAULT '',
  KEY (IDEntidad, IDPuntoExpedicion, NroComprobante)
);

CREATE TABLE DetalleVenta (
  IDEntidad INT NOT NULL,
  IDTransaccion INT NOT NULL,
  ID INT NOT NULL,
  IDTransaccionTicket INT NULL,
  IDProducto INT NOT NULL,
  Descripcion VARCHAR(500) NOT NULL DEFAULT '',   -- printed instead of the product's name (invoices of several tickets)
  IDImpuesto INT NOT NULL DEFAULT 1,
  Cantidad DECIMAL(18,3) NOT NULL DEFAULT 0,
  PrecioUnitario DECIMAL(18,2) NOT NULL DEFAULT 0,
  DescuentoUnitario DECIMAL(18,2) NOT NULL DEFAULT 0,
  PorcentajeDescuento DECIMAL(18,4) NOT NULL DEFAULT 0,
  CostoUnitario DECIMAL(18,2) NOT NULL DEFAULT 0,
  Total DECIMAL(18,2) NOT NULL DEFAULT 0,
  TotalImpuesto DECIMAL(18,2) NOT NULL DEFAULT 0,
  TotalDiscriminado DECIMAL(18,2) NOT NULL DEFAULT 0,
  TotalDescuento DECIMAL(18,2) NOT NULL DEFAULT 0,
  TotalCosto DECIMAL(18,2) NOT NULL DEFAULT 0,
  PRIMARY KEY (IDTransaccion, ID),
  KEY (IDEntidad, IDProducto)
);

CREATE TABLE NotaCredito (
  IDTransaccion INT NOT NULL PRIMARY KEY,
  IDEntidad INT NOT NULL,
  Numero INT NOT NULL,
  IDPuntoExpedicion INT NULL,
  IDTipoComprobante INT NULL,
  NroComprobante INT NOT NULL DEFAULT 0,
  Comprobante VARCHAR(50) NOT NULL DEFAULT '',
  Timbrado VARCHAR(20) NOT NULL DEFAULT '',
  IDSucursal INT NULL,
  IDDeposito INT NULL,
  IDTerminal INT NULL,
  IDTransaccionCaja INT NULL,
  IDTransaccionVenta INT NULL,
  IDCliente INT NOT NULL,
  Telefono VARCHAR(100) NOT NULL DEFAULT '',
  Direccion VARCHAR(200) NOT NULL DEFAULT '',
  Email VARCHAR(200) NOT NULL DEFAULT '',
  FechaEmision DATETIME NOT NULL,
  ParaAnulacion BIT(1) NOT NULL DEFAULT 0,        -- cancels the whole invoice (its lines are copied)
  Procesado BIT(1) NOT NULL DEFAULT 0,
  Total DECIMAL(18,2) NOT NULL DEFAULT 0,
  TotalImpuesto DECIMAL(18,2) NOT NULL DEFAULT 0,
  TotalDiscriminado DECIMAL(18,2) NOT NULL DEFAULT 0,
  Anulado BIT(1) NOT NULL DEFAULT 0,
  FechaAnulacion DATETIME NULL,
  IDUsuarioAnulacion INT NULL,
  KEY (IDEntidad, IDPuntoExpedicion, NroComprobante),
  KEY (IDTransaccionVenta)
);

CREATE TABLE DetalleNotaCredito (
  IDEntidad INT NOT NULL,
  IDTransaccion INT NOT NULL,
  ID INT NOT NULL,
  IDProducto INT NOT NULL,
  IDDeposito INT NULL,
  Observacion VARCHAR(500) NOT NULL DEFAULT '',
  IDImpuesto INT NOT NULL DEFAULT 1,
  Cantidad DECIMAL(18,3) NOT NULL DEFAULT 0,
  PrecioUnitario DECIMAL(18,2) NOT NULL DEFAULT 0,
  CostoUnitario DECIMAL(18,2) NOT NULL DEFAULT 0,
  Total DECIMAL(18,2) NOT NULL DEFAULT 0,
  TotalImpuesto DECIMAL(18,2) NOT NULL DEFAULT 0,
  TotalDiscriminado DECIMAL(18,2) NOT NULL DEFAULT 0,
  PRIMARY KEY (IDTransaccion, ID)
);

CREATE VIEW VVenta AS
  SELECT V.IDEntidad, V.IDTransaccion, V.Numero, V.IDPuntoExpedicion, V.IDTipoComprobante, IFNULL(TC.Descripcion, '') AS TipoComprobante,
         V.Timbrado, IF(P.Electronico = 1, 'ELECTRONICO', IF(P.AutoImpresor = 1, 'AUTOIMPRESOR', 'PREIMPRESO')) AS TipoTimbrado,
         P.Vencimiento AS VencimientoTimbrado, V.NroComprobante, V.Comprobante, LPAD(V.NroComprobante, 7, '0') AS Comprobante7,
         V.Comprobante AS Factura, V.IDSucursal, IFNULL(S.Descripcion, '') AS Sucursal, V.IDDeposito, IFNULL(D.Descripcion, '') AS Deposito,
         V.IDTerminal, V.IDTransaccionCaja, V.IDCliente, IFNULL(C.RazonSocial, '') AS Cliente, IFNULL(C.RUC, '') AS RUC, V.Direccion,
         V.Telefono, V.Email, V.FechaEmision, V.FechaEmision AS Fecha, DATE_FORMAT(V.FechaEmision, '%d/%m/%Y') AS Fec,
         DATE_FORMAT(V.FechaEmision, '%H:%i:%s') AS Hora, V.FechaVencimiento,
         IFNULL(DATE_FORMAT(V.FechaVencimiento, '%d/%m/%Y'), '') AS `Fec. Venc.`, V.Credito,
         IF(V.Credito = 1, 'CRED', 'CONT') AS Condicion, IF(V.Credito = 1, 'CREDITO', 'CONTADO') AS CreditoContado,
         V.Total, V.TotalImpuesto, V.TotalDiscriminado, V.TotalDescuento, V.Saldo, V.Observacion,
         IF(V.Anulado = 1, 'ANULADO', 'ACTIVO') AS Estado, V.Anulado, V.FechaAnulacion, IFNULL(UA.Usuario, '') AS UsuarioAnulacion,
         V.ObservacionAnulacion, T.IDUsuario, IFNULL(U.Usuario, '') AS Usuario, T.Fecha AS FechaTransaccion, V.IDMonedaSistema,
         V.Cotizacion, (SELECT MIN(K.Numero) FROM Ticket K WHERE K.IDTransaccionVenta = V.IDTransaccion) AS NroTicket
  FROM Venta V
  JOIN Transaccion T ON T.IDTransaccion = V.IDTransaccion
  LEFT JOIN PuntoExpedicion P ON P.IDEntidad = V.IDEntidad AND P.ID = V.IDPuntoExpedicion
  LEFT JOIN TipoComprobante TC ON TC.IDEntidad = V.IDEntidad AND TC.ID = V.IDTipoComprobante
  LEFT JOIN Sucursal S ON S.IDEntidad = V.IDEntidad AND S.ID = V.IDSucursal
  LEFT JOIN Deposito D ON D.IDEntidad = V.IDEntidad AND D.ID = V.IDDeposito
  LEFT JOIN Cliente C ON C.IDEntidad = V.IDEntidad AND C.ID = V.IDCliente
  LEFT JOIN Usuario U ON U.IDEntidad = V.IDEntidad AND U.ID = T.IDUsuario
  LEFT JOIN Usuario UA ON UA.IDEntidad = V.IDEntidad AND UA.ID = V.IDUsuarioAnulacion;

CREATE VIEW VDetalleVenta AS
  SELECT DV.IDEntidad, DV.IDTransaccion, DV.ID, DV.IDProducto, P.CodigoBarra, P.Referencia,
         IF(DV.Descripcion <> '', DV.Descripcion, P.Descripcion) AS Producto, IF(DV.Descripcion <> '', DV.Descripcion, P.Descripcion) AS Descripcion,
         P.DescripcionTPV, DV.IDImpuesto, IFNULL(I.Descripcion, '') AS Impuesto, IFNULL(I.Referencia, '') AS `Ref Imp`,
         DV.Cantidad, DV.PrecioUnitario, DV.PorcentajeDescuento, DV.DescuentoUnitario, DV.CostoUnitario,
         ROUND(DV.Cantidad * DV.PrecioUnitario, 2) AS TotalBruto, ROUND(DV.Cantidad * DV.PrecioUnitario, 2) AS TotalSinDescuento,
         DV.TotalDescuento, DV.Total, DV.TotalImpuesto, DV.TotalDiscriminado, DV.TotalCosto, DV.TotalDiscriminado - DV.TotalCosto AS Utilidad,
         V.FechaEmision, V.Comprobante, DV.IDTransaccionTicket, K.Numero AS NroTicket, V.IDCliente, IFNULL(C.RazonSocial, '') AS Cliente,
         IFNULL(C.RUC, '') AS RUC, IFNULL(TC.Descripcion, '') AS TipoCliente, IFNULL(L.Descripcion, '') AS ListaPrecio,
         IFNULL(VE.Nombres, '') AS Vendedor, IF(V.Anulado = 1, 'ANULADO', 'ACTIVO') AS Estado, V.Anulado,
         V.IDSucursal, IFNULL(S.Descripcion, '') AS Sucursal, V.IDDeposito, IFNULL(DP.Descripcion, '') AS Deposito,
         P.IDTipoProducto, IFNULL(TP.Descripcion, '') AS TipoProducto, P.IDLinea, IFNULL(LI.Descripcion, '') AS Linea,
         P.IDSubLinea, IFNULL(SL.Descripcion, '') AS SubLinea, V.IDTransaccionCaja,
         IFNULL(CONCAT('CAJ-', LPAD(CJ.Numero, 6, '0')), '') AS ComprobanteCaja, IFNULL(DATE_FORMAT(CJ.Apertura, '%d/%m/%Y'), '') AS FechaCaja
  FROM DetalleVenta DV
  JOIN Venta V ON V.IDTransaccion = DV.IDTransaccion
  JOIN Producto P ON P.IDEntidad = DV.IDEntidad AND P.ID = DV.IDProducto
  LEFT JOIN Impuesto I ON I.IDEntidad = DV.IDEntidad AND I.ID = DV.IDImpuesto
  LEFT JOIN Ticket K ON K.IDTransaccion = DV.IDTransaccionTicket
  LEFT JOIN Cliente C ON C.IDEntidad = V.IDEntidad AND C.ID = V.IDCliente
  LEFT JOIN TipoCliente TC ON TC.IDEntidad = C.IDEntidad AND TC.ID = C.IDTipoCliente
  LEFT JOIN ListaPrecio L ON L.IDEntidad = K.IDEntidad AND L.ID = K.IDListaPrecio
  LEFT JOIN Vendedor VE ON VE.IDEntidad = K.IDEntidad AND VE.ID = K.IDVendedor
  LEFT JOIN Sucursal S ON S.IDEntidad = V.IDEntidad AND S.ID = V.IDSucursal
  LEFT JOIN Deposito DP ON DP.IDEntidad = V.IDEntidad AND DP.ID = V.IDDeposito
  LEFT JOIN TipoProducto TP ON TP.IDEntidad = P.IDEntidad AND TP.ID = P.IDTipoProducto
  LEFT JOIN Linea LI ON LI.IDEntidad = P.IDEntidad AND LI.ID = P.IDLinea
  LEFT JOIN SubLinea SL ON SL.IDEntidad = P.IDEntidad AND SL.ID = P.IDSubLinea
  LEFT JOIN Caja CJ ON CJ.IDTransaccion = V.IDTransaccionCaja;

-- The invoice lines as the auto-printer's ticket invoice prints them.
CREATE VIEW VImpresionFacturaDetalleTPV AS
  SELECT DV.IDEntidad, DV.IDTransaccion, DV.ID, DV.Cantidad, P.CodigoBarra,
         IF(DV.Descripcion <> '', DV.Descripcion, IF(P.DescripcionTPV <> '', P.DescripcionTPV, P.Descripcion)) AS DescripcionTPV,
         DV.PrecioUnitario - DV.DescuentoUnitario AS PrecioUnitario, DV.Total, IFNULL(I.Referencia, '') AS Impuesto
  FROM DetalleVenta DV
  JOIN Producto P ON P.IDEntidad = DV.IDEntidad AND P.ID = DV.IDProducto
  LEFT JOIN Impuesto I ON I.IDEntidad = DV.IDEntidad AND I.ID = DV.IDImpuesto;

-- Tax totals of any document (01_40_impuestos_monedas.sql's DetalleImpuesto; the sales and credit notes of this file).
CREATE VIEW VDetalleImpuesto AS
  SELECT D.IDEntidad, D.IDTransaccion, D.IDImpuesto, I.Descripcion AS Impuesto, I.Descripcion, I.Referencia, D.Total,
         D.TotalImpuesto, D.TotalDiscriminado, D.TotalDescuento, D.TotalDiscriminado AS TotalSinImpuesto,
         D.Total + D.TotalDescuento AS TotalSinDescuento, ROUND(D.TotalImpuesto, 0) AS TotalImpuestoRedondeado,
         ROUND(D.TotalDiscriminado, 0) AS TotalSinImpuestoRedondeado
  FROM DetalleImpuesto D JOIN Impuesto I ON I.IDEntidad = D.IDEntidad AND I.ID = D.IDImpuesto;

CREATE VIEW VNotaCredito AS
  SELECT N.IDEntidad, N.IDTransaccion, N.Numero, N.IDPuntoExpedicion, N.Timbrado, N.NroComprobante, N.Comprobante,
         N.IDTipoComprobante, N.IDCliente, IFNULL(C.RazonSocial, '') AS Cliente, IFNULL(C.RUC, '') AS RUC, N.Telefono, N.Direccion,
         N.Email, N.FechaEmision, DATE_FORMAT(N.FechaEmision, '%d/%m/%Y') AS Fec, N.IDSucursal, IFNULL(S.Descripcion, '') AS Sucursal,
         N.IDDeposito, IFNULL(CONCAT(S.Referencia, '-', P.Referencia), '') AS Deposito, N.IDTransaccionCaja, N.IDTransaccionVenta,
         IFNULL(V.Comprobante, '') AS Factura, IFNULL(DATE_FORMAT(V.FechaEmision, '%d/%m/%Y'), '') AS FacturaFecha,
         IFNULL(V.Total, 0) AS FacturaTotal, N.Total, N.TotalDiscriminado, N.TotalImpuesto, N.ParaAnulacion, N.Procesado,
         IF(N.Anulado = 1, 'ANULADO', IF(N.Procesado = 1, 'PROCESADO', 'PENDIENTE')) AS Estado, N.Anulado, N.FechaAnulacion,
         IFNULL(UA.Usuario, '') AS UsuarioAnulacion, T.IDUsuario, IFNULL(U.Usuario, '') AS Usuario, T.Fecha AS FechaTransaccion
  FROM NotaCredito N
  JOIN Transaccion T ON T.IDTransaccion = N.IDTransaccion
  LEFT JOIN PuntoExpedicion P ON P.IDEntidad = N.IDEntidad AND P.ID = N.IDPuntoExpedicion
  LEFT JOIN Venta V ON V.IDTransaccion = N.IDTransaccionVenta
  LEFT JOIN Cliente C ON C.IDEntidad = N.IDEntidad AND C.ID = N.IDCliente
  LEFT JOIN Sucursal S ON S.IDEntidad = N.IDEntidad AND S.ID = N.IDSucursal
  LEFT JOIN Usuario U ON U.IDEntidad = N.IDEntidad AND U.ID = T.IDUsuario
  LEFT JOIN Usuario UA ON UA.IDEntidad = N.IDEntidad AND UA.ID = N.IDUsuarioAnulacion;

CREATE VIEW VDetalleNotaCredito AS
  SELECT D.IDEntidad, D.IDTransaccion, D.ID, D.IDProducto, P.CodigoBarra AS Codigo, P.CodigoBarra, P.Referencia,
         P.Descripcion AS Producto, D.Observacion, D.IDImpuesto, IFNULL(I.Descripcion, '') AS Impuesto, D.PrecioUnitario AS `P. Uni.`,
         D.PrecioUnitario, D.Cantidad, D.Total, D.TotalDiscriminado, D.TotalImpuesto, D.IDDeposito
  FROM DetalleNotaCredito D
  JOIN Producto P ON P.IDEntidad = D.IDEntidad AND P.ID = D.IDProducto
  LEFT JOIN Impuesto I ON I.IDEntidad = D.IDEntidad AND I.ID = D.IDImpuesto;

CREATE VIEW VTicket AS
  SELECT T.IDEntidad, T.IDTransaccion, T.Numero, T.Orden, T.IDTransaccionCaja,
         IFNULL(CONCAT('CAJ-', LPAD(K.Numero, 6, '0')), '') AS ComprobanteCaja, T.IDSucursal, IFNULL(S.Descripcion, '') AS Sucursal,
         T.IDDeposito, IFNULL(DP.Descripcion, '') AS Deposito, T.IDTerminal, IFNULL(TE.Descripcion, '') AS Terminal, T.IDUsuario,
         IFNULL(U.Usuario, '') AS Usuario, T.Fecha, T.Fecha AS FechaEmision, DATE_FORMAT(T.Fecha, '%H:%i:%s') AS Hora,
         T.IDCliente, IFNULL(C.RazonSocial, '') AS Cliente, IFNULL(C.RazonSocial, '') AS RazonSocial, IFNULL(C.RUC, '') AS RUC,
         IFNULL(C.Direccion, '') AS Direccion, IFNULL(C.Telefono, '') AS Telefono, IFNULL(C.Celular, '') AS Celular,
         C.IDTipoCliente, IFNULL(TC.Descripcion, '') AS TipoCliente, T.IDListaPrecio, IFNULL(L.Descripcion, '') AS ListaPrecio,
         T.IDVendedor, IFNULL(V.Nombres, '') AS Vendedor, T.IDDelivery, IF(T.Pickup = 1, 'PICKUP', IFNULL(DL.Nombres, '---')) AS Delivery,
         T.Pickup, T.IDMesa, T.Observacion, T.Observacion AS ObservacionTicket,
         FTicketEstado(T.Anulado, T.Facturado, T.Credito, T.Cancelado, T.Presupuesto) AS Estado,
         T.Cancelado, T.Cerrado, T.Credito, T.Facturado, T.Presupuesto, T.Anulado, T.FechaCobro, T.FechaAnulado,
         IFNULL(DATE_FORMAT(T.FechaAnulado, '%H:%i:%s'), '') AS HoraAnulado, IFNULL(UA.Usuario, '') AS UsuarioAnulado,
         T.ObservacionAnulacion, T.IDTransaccionVenta, IF(T.Facturado = 1, IFNULL(VE.Comprobante, '---'), '---') AS ComprobanteVenta,
         IFNULL((SELECT SUM(ROUND(D.Cantidad * (D.PrecioUnitario - D.DescuentoUnitario), 2)) FROM DetalleTicket D
                 WHERE D.IDTransaccion = T.IDTransaccion), 0) AS Total,
         IFNULL((SELECT SUM(ROUND(IF(I.FactorImpuesto > 0, D.Cantidad * (D.PrecioUnitario - D.DescuentoUnitario) / I.FactorImpuesto, 0), 2))
                 FROM DetalleTicket D JOIN Impuesto I ON I.IDEntidad = D.IDEntidad AND I.ID = D.IDImpuesto
                 WHERE D.IDTransaccion = T.IDTransaccion), 0) AS TotalIVA,
         T.TotalDescuento, IF(T.Credito = 1 AND T.Anulado = 0, T.Saldo, 0) AS Saldo, T.FechaUltimoPago,
         FBit(EXISTS (SELECT 1 FROM NotaCredito N WHERE N.IDTransaccionVenta = T.IDTransaccionVenta AND T.Facturado = 1
                      AND N.Anulado = 0)) AS NC,
         FBit(EXISTS (SELECT 1 FROM BocaCobranza B WHERE B.IDTransaccionTicket = T.IDTransaccion)) AS BocaCobranza,
         IFNULL((SELECT SUM(B.Importe) FROM BocaCobranza B WHERE B.IDTransaccionTicket = T.IDTransaccion), 0) AS BocaCobranzaTotal,
         T.KDSEstado, T.KDSHoraEntrada, T.KDSHoraInicio
  FROM Ticket T
  LEFT JOIN Caja K ON K.IDTransaccion = T.IDTransaccionCaja
  LEFT JOIN Sucursal S ON S.IDEntidad = T.IDEntidad AND S.ID = T.IDSucursal
  LEFT JOIN Deposito DP ON DP.IDEntidad = T.IDEntidad AND DP.ID = T.IDDeposito
  LEFT JOIN Terminal TE ON TE.IDEntidad = T.IDEntidad AND TE.ID = T.IDTerminal
  LEFT JOIN Usuario U ON U.IDEntidad = T.IDEntidad AND U.ID = T.IDUsuario
  LEFT JOIN Usuario UA ON UA.IDEntidad = T.IDEntidad AND UA.ID = T.IDUsuarioAnulado
  LEFT JOIN Cliente C ON C.IDEntidad = T.IDEntidad AND C.ID = T.IDCliente
  LEFT JOIN TipoCliente TC ON TC.IDEntidad = C.IDEntidad AND TC.ID = C.IDTipoCliente
  LEFT JOIN ListaPrecio L ON L.IDEntidad = T.IDEntidad AND L.ID = T.IDListaPrecio
  LEFT JOIN Vendedor V ON V.IDEntidad = T.IDEntidad AND V.ID = T.IDVendedor
  LEFT JOIN Delivery DL ON DL.IDEntidad = T.IDEntidad AND DL.ID = T.IDDelivery
  LEFT JOIN Venta VE ON VE.IDTransaccion = T.IDTransaccionVenta;

-- Tickets with a delivery rider or picked up; Servicio / TotalServicio are the delivery service line.
CREATE VIEW VTicketDelivery AS
  SELECT T.IDEntidad, T.IDTransaccion, T.Numero, T.Numero AS Ticket, T.Fecha, T.IDSucursal, T.IDTransaccionCaja, T.IDDelivery,
         T.Delivery, T.IDCliente, T.Cliente, T.RUC, K.DireccionDelivery AS Direccion, K.TelefonoDelivery AS Telefono,
         K.ComentarioDelivery AS Comentario, K.ComentarioDelivery AS Observacion, CAST(0 AS DECIMAL(18,2)) AS Distancia,
         TIMESTAMPDIFF(MINUTE, T.Fecha, IFNULL(T.FechaCobro, NOW())) AS `Tiempo Min.`, IFNULL(P.Descripcion, '') AS Servicio,
         IFNULL((SELECT SUM(D.Total) FROM VDetalleTicket D WHERE D.IDTransaccion = T.IDTransaccion
                 AND D.IDProducto = K.IDProductoDelivery), 0) AS TotalServicio,
         T.Total, T.ComprobanteVenta AS Venta, T.Cerrado AS Entregado, T.Pickup, T.Anulado, T.Estado
  FROM VTicket T
  JOIN Ticket K ON K.IDTransaccion = T.IDTransaccion
  LEFT JOIN Producto P ON P.IDEntidad = K.IDEntidad AND P.ID = K.IDProductoDelivery
  WHERE K.IDDelivery IS NOT NULL OR K.Pickup = 1;

DELIMITER $$

-- The number a new sale (@Tabla 'V') or credit note ('N') takes from a point of issue: the number
-- typed for a pre-printed form, else ProximoNumero; inside the stamp's range, not used yet, stamp in force.
CREATE PROCEDURE SpPuntoExpedicionNumero(p_IDEntidad INT, p_IDPuntoExpedicion INT, p_Numero INT, p_Tabla CHAR(1),
  OUT p_NroComprobante INT, OUT p_Mensaje VARCHAR(200))
BEGIN
  DECLARE v_Desde, v_Hasta, v_Proximo INT;
  DECLARE v_Preimpreso, v_Estado TINYINT;
  DECLARE v_Vencimiento DATETIME;
  SET p_NroComprobante = NULL, p_Mensaje = NULL;
  SELECT NumeracionDesde, NumeracionHasta, ProximoNumero, AutoImpresor = 0 AND Electronico = 0, Estado, Vencimiento
    INTO v_Desde, v_Hasta, v_Proximo, v_Preimpreso, v_Estado, v_Vencimiento
    FROM PuntoExpedicion WHERE IDEntidad = p_IDEntidad AND ID = p_IDPuntoExpedicion;
  SET p_NroComprobante = IF(v_Preimpreso = 1 AND IFNULL(p_Numero, 0) > 0, p_Numero, v_Proximo);
  IF v_Desde IS NULL THEN
    SET p_Mensaje = 'Seleccione un timbrado valido!';
  ELSEIF v_Estado = 0 THEN
    SET p_Mensaje = 'El timbrado no esta activo!';
  ELSEIF v_Vencimiento < CURDATE() THEN
    SET p_Mensaje = 'El timbrado esta vencido!';
  ELSEIF p_NroComprobante < v_Desde OR p_NroComprobante > v_Hasta THEN
    SET p_Mensaje = 'El numero de comprobante esta fuera del rango del timbrado!';
  ELSEIF (p_Tabla = 'V' AND EXISTS (SELECT 1 FROM Venta WHERE IDEntidad = p_IDEntidad AND IDPuntoExpedicion = p_IDPuntoExpedicion
                                      AND NroComprobante = p_NroComprobante))
      OR (p_Tabla = 'N' AND EXISTS (SELECT 1 FROM NotaCredito WHERE IDEntidad = p_IDEntidad AND IDPuntoExpedicion = p_IDPuntoExpedicion
                                      AND NroComprobante = p_NroComprobante)) THEN
    SET p_Mensaje = 'El numero de comprobante ya existe!';
  END IF;
  IF p_Mensaje IS NOT NULL THEN SET p_NroComprobante = NULL; END IF;
END $$

-- The header of a new sale (SpTicket FACTURAR / FACTURARVARIOS); its lines come from the ticket(s).
CREATE PROCEDURE SpVentaCrear(p_IDEntidad INT, p_IDTransaccionTicket INT, p_IDCliente INT, p_IDPuntoExpedicion INT,
  p_NroComprobante INT, p_Telefono VARCHAR(100), p_Direccion VARCHAR(200), p_Email VARCHAR(200), p_FechaVencimiento DATETIME,
  p_Credito TINYINT, p_IDMonedaSistema INT, p_Cotizacion DECIMAL(18,4), p_IDTransaccionCaja INT, p_IDUsuario INT,
  p_IDSucursal INT, p_IDDeposito INT, p_IDTerminal INT, OUT p_IDVenta INT, OUT p_Mensaje VARCHAR(200))
BEGIN
  DECLARE v_Nro INT;
  SET p_IDVenta = NULL, p_Mensaje = NULL;
  IF p_IDTransaccionTicket IS NOT NULL THEN
    SELECT IDSucursal, IDDeposito INTO p_IDSucursal, p_IDDeposito FROM Ticket WHERE IDTransaccion = p_IDTransaccionTicket;
  END IF;
  CALL SpPuntoExpedicionNumero(p_IDEntidad, p_IDPuntoExpedicion, p_NroComprobante, 'V', v_Nro, p_Mensaje);
  IF p_Mensaje IS NULL AND NOT EXISTS (SELECT 1 FROM Cliente WHERE IDEntidad = p_IDEntidad AND ID = p_IDCliente) THEN
    SET p_Mensaje = 'Seleccione un cliente valido!';
  END IF;
  IF p_Mensaje IS NULL AND IFNULL(p_Credito, 0) = 1
     AND EXISTS (SELECT 1 FROM Cliente WHERE IDEntidad = p_IDEntidad AND ID = p_IDCliente AND Predeterminado = 1) THEN
    SET p_Mensaje = 'Seleccione un cliente para la factura a credito!';
  END IF;
  IF p_Mensaje IS NULL THEN
    INSERT INTO Transaccion (IDEntidad, IDOperacion, IDUsuario, IDSucursal, IDDeposito, IDTerminal)
    VALUES (p_IDEntidad, (SELECT MIN(ID) FROM Operacion WHERE IDEntidad = p_IDEntidad AND Codigo = 'FATCLI'), p_IDUsuario,
            p_IDSucursal, p_IDDeposito, p_IDTerminal);
    SET p_IDVenta = LAST_INSERT_ID();
    INSERT INTO Venta (IDTransaccion, IDEntidad, Numero, IDPuntoExpedicion, IDTipoComprobante, NroComprobante, Comprobante, Timbrado,
                       IDSucursal, IDDeposito, IDTerminal, IDTransaccionCaja, IDCliente, Telefono, Direccion, Email, FechaEmision,
                       Credito, FechaVencimiento, IDMonedaSistema, Cotizacion)
    SELECT p_IDVenta, p_IDEntidad, (SELECT IFNULL(MAX(Numero), 0) + 1 FROM Venta WHERE IDEntidad = p_IDEntidad), P.ID,
           P.IDTipoComprobante, v_Nro, CONCAT(P.ReferenciaSucursal, '-', P.ReferenciaPunto, '-', LPAD(v_Nro, 7, '0')), P.Timbrado,
           IFNULL(p_IDSucursal, P.IDSucursal), p_IDDeposito, p_IDTerminal, NULLIF(p_IDTransaccionCaja, 0), C.ID,
           IFNULL(NULLIF(TRIM(p_Telefono), ''), C.Telefono), IFNULL(NULLIF(TRIM(p_Direccion), ''), C.Direccion),
           IFNULL(NULLIF(TRIM(p_Email), ''), C.Email), NOW(), IFNULL(p_Credito, 0),
           IF(IFNULL(p_Credito, 0) = 1, IFNULL(p_FechaVencimiento, CURDATE() + INTERVAL GREATEST(C.PlazoCredito, 30) DAY), NULL),
           NULLIF(p_IDMonedaSistema, 0), IFNULL(NULLIF(p_Cotizacion, 0), 1)
    FROM VPuntoExpedicion P JOIN Cliente C ON C.IDEntidad = P.IDEntidad AND C.ID = p_IDCliente
    WHERE P.IDEntidad = p_IDEntidad AND P.ID = p_IDPuntoExpedicion;
    UPDATE PuntoExpedicion SET ProximoNumero = GREATEST(ProximoNumero, v_Nro + 1)
     WHERE IDEntidad = p_IDEntidad AND ID = p_IDPuntoExpedicion;
  END IF;
END $$

-- What a credit sale owes: what its tickets still owe (receipts lower it) less its processed credit notes.
CREATE PROCEDURE SpVentaSaldo(p_IDTransaccion INT)
BEGIN
  UPDATE Venta V SET V.Saldo = IF(V.Credito = 1 AND V.Anulado = 0, GREATEST(
      (SELECT IFNULL(SUM(IF(Credito = 1, Saldo, 0)), 0) FROM Ticket WHERE IDTransaccionVenta = p_IDTransaccion)
    - (SELECT IFNULL(SUM(Total), 0) FROM NotaCredito WHERE IDTransaccionVenta = p_IDTransaccion AND Procesado = 1 AND Anulado = 0), 0), 0)
  WHERE V.IDTransaccion = p_IDTransaccion;
END $$

-- A sale's totals and tax totals (DetalleImpuesto) from its lines.
CREATE PROCEDURE SpVentaTotalizar(p_IDTransaccion INT)
BEGIN
  UPDATE Venta V SET
    V.Total = (SELECT IFNULL(SUM(Total), 0) FROM DetalleVenta WHERE IDTransaccion = p_IDTransaccion),
    V.TotalImpuesto = (SELECT IFNULL(SUM(TotalImpuesto), 0) FROM DetalleVenta WHERE IDTransaccion = p_IDTransaccion),
    V.TotalDiscriminado = (SELECT IFNULL(SUM(TotalDiscriminado), 0) FROM DetalleVenta WHERE IDTransaccion = p_IDTransaccion),
    V.TotalDescuento = (SELECT IFNULL(SUM(TotalDescuento), 0) FROM DetalleVenta WHERE IDTransaccion = p_IDTransaccion)
  WHERE V.IDTransaccion = p_IDTransaccion;
  CALL SpVentaSaldo(p_IDTransaccion);
  DELETE FROM DetalleImpuesto WHERE IDTransaccion = p_IDTransaccion;
  INSERT INTO DetalleImpuesto (IDEntidad, IDTransaccion, IDImpuesto, Total, TotalImpuesto, TotalDiscriminado, TotalDescuento)
  SELECT IDEntidad, IDTransaccion, IDImpuesto, SUM(Total), SUM(TotalImpuesto), SUM(TotalDiscriminado), SUM(TotalDescuento)
  FROM DetalleVenta WHERE IDTransaccion = p_IDTransaccion GROUP BY IDEntidad, IDTransaccion, IDImpuesto;
END $$

-- frmTicketFactura: ANULAR (its tickets stay charged, and may be invoiced again or annulled) and
-- DEL (the sale is removed; its tickets are no longer invoiced). Refused while credit notes stand.
CREATE PROCEDURE SpVenta(p_IDEntidad INT, p_IDTransaccion INT, p_Operacion VARCHAR(50), p_FechaAnulado DATETIME,
  p_Observacion VARCHAR(500), p_IDUsuario INT, p_IDSucursal INT, p_IDDeposito INT, p_IDTerminal INT)
BEGIN
  DECLARE v_Procesado BIT(1) DEFAULT 0;
  DECLARE v_Mensaje VARCHAR(200);
  DECLARE v_Op VARCHAR(50) DEFAULT UPPER(TRIM(IFNULL(p_Operacion, '')));
  IF NOT EXISTS (SELECT 1 FROM Venta WHERE IDEntidad = p_IDEntidad AND IDTransaccion = p_IDTransaccion) THEN
    SET v_Mensaje = 'La factura no existe!';
  ELSEIF v_Op NOT IN ('ANULAR', 'DEL') THEN
    SET v_Mensaje = 'Operacion no valida!';
  ELSEIF v_Op = 'ANULAR' AND EXISTS (SELECT 1 FROM Venta WHERE IDTransaccion = p_IDTransaccion AND Anulado = 1) THEN
    SET v_Mensaje = 'La factura ya esta anulada!';
  ELSEIF EXISTS (SELECT 1 FROM NotaCredito WHERE IDTransaccionVenta = p_IDTransaccion AND Anulado = 0) THEN
    SET v_Mensaje = 'La factura tiene notas de credito, anulelas primero!';
  ELSEIF v_Op = 'ANULAR' THEN
    UPDATE Venta SET Anulado = 1, FechaAnulacion = NOW(), IDUsuarioAnulacion = p_IDUsuario, Saldo = 0,
           ObservacionAnulacion = IFNULL(p_Observacion, '')
     WHERE IDTransaccion = p_IDTransaccion;
    UPDATE Ticket SET Facturado = 0 WHERE IDTransaccionVenta = p_IDTransaccion;
    SET v_Procesado = 1, v_Mensaje = 'Factura anulada';
  ELSE
    UPDATE Ticket SET Facturado = 0, IDTransaccionVenta = NULL WHERE IDTransaccionVenta = p_IDTransaccion;
    DELETE FROM DetalleImpuesto WHERE IDTransaccion = p_IDTransaccion;
    DELETE FROM DetalleVenta WHERE IDTransaccion = p_IDTransaccion;
    DELETE FROM Venta WHERE IDTransaccion = p_IDTransaccion;
    SET v_Procesado = 1, v_Mensaje = 'Factura eliminada';
  END IF;
  SELECT v_Procesado AS Procesado, v_Mensaje AS Mensaje;
END $$

-- A credit note's totals and tax totals, the stock back into each line's depot, and what its credit
-- sale owes lowered.
CREATE PROCEDURE SpNotaCreditoProcesar(p_IDTransaccion INT)
BEGIN
  DECLARE v_ID, e INT;
  SET e = (SELECT IDEntidad FROM NotaCredito WHERE IDTransaccion = p_IDTransaccion);
  UPDATE NotaCredito SET
    Total = (SELECT IFNULL(SUM(Total), 0) FROM DetalleNotaCredito WHERE IDTransaccion = p_IDTransaccion),
    TotalImpuesto = (SELECT IFNULL(SUM(TotalImpuesto), 0) FROM DetalleNotaCredito WHERE IDTransaccion = p_IDTransaccion),
    TotalDiscriminado = (SELECT IFNULL(SUM(TotalDiscriminado), 0) FROM DetalleNotaCredito WHERE IDTransaccion = p_IDTransaccion),
    Procesado = 1
  WHERE IDTransaccion = p_IDTransaccion;
  DELETE FROM DetalleImpuesto WHERE IDTransaccion = p_IDTransaccion;
  INSERT INTO DetalleImpuesto (IDEntidad, IDTransaccion, IDImpuesto, Total, TotalImpuesto, TotalDiscriminado)
  SELECT IDEntidad, IDTransaccion, IDImpuesto, SUM(Total), SUM(TotalImpuesto), SUM(TotalDiscriminado)
  FROM DetalleNotaCredito WHERE IDTransaccion = p_IDTransaccion GROUP BY IDEntidad, IDTransaccion, IDImpuesto;
  SET v_ID = (SELECT MIN(ID) FROM DetalleNotaCredito WHERE IDTransaccion = p_IDTransaccion);
  WHILE v_ID IS NOT NULL DO
    IF EXISTS (SELECT 1 FROM DetalleNotaCredito D JOIN Producto P ON P.IDEntidad = D.IDEntidad AND P.ID = D.IDProducto
               WHERE D.IDTransaccion = p_IDTransaccion AND D.ID = v_ID AND P.ControlarExistencia = 1 AND D.IDDeposito IS NOT NULL) THEN
      CALL SpExistenciaMover(e, p_IDTransaccion,
        (SELECT IDDeposito FROM DetalleNotaCredito WHERE IDTransaccion = p_IDTransaccion AND ID = v_ID),
        (SELECT IDProducto FROM DetalleNotaCredito WHERE IDTransaccion = p_IDTransaccion AND ID = v_ID),
        (SELECT Cantidad FROM DetalleNotaCredito WHERE IDTransaccion = p_IDTransaccion AND ID = v_ID), 'NOTA CREDITO',
        (SELECT Comprobante FROM NotaCredito WHERE IDTransaccion = p_IDTransaccion),
        (SELECT CostoUnitario FROM DetalleNotaCredito WHERE IDTransaccion = p_IDTransaccion AND ID = v_ID),
        (SELECT PrecioUnitario FROM DetalleNotaCredito WHERE IDTransaccion = p_IDTransaccion AND ID = v_ID), NOW());
    END IF;
    SET v_ID = (SELECT MIN(ID) FROM DetalleNotaCredito WHERE IDTransaccion = p_IDTransaccion AND ID > v_ID);
  END WHILE;
  CALL SpVentaSaldo((SELECT IDTransaccionVenta FROM NotaCredito WHERE IDTransaccion = p_IDTransaccion));
END $$

-- frmNotaCredito: INS (the header; for @ParaAnulacion the whole invoice, processed at once; returns
-- IDTransaccion), PROCESAR (after its lines) and DEL (an unprocessed note is removed, a processed
-- one annulled: stock taken out again, the sale owes again).
CREATE PROCEDURE SpNotaCredito(p_IDEntidad INT, p_IDTransaccion INT, p_IDTransaccionCaja INT, p_Numero INT,
  p_IDPuntoExpedicion INT, p_NroComprobante INT, p_IDCliente INT, p_Telefono VARCHAR(100), p_Direccion VARCHAR(200),
  p_Email VARCHAR(200), p_FechaEmision DATETIME, p_IDTransaccionVenta INT, p_ParaAnulacion TINYINT, p_Operacion VARCHAR(50),
  p_IDOperacion INT, p_IDUsuario INT, p_IDSucursal INT, p_IDDeposito INT, p_IDTerminal INT)
BEGIN
  DECLARE v_Procesado BIT(1) DEFAULT 0;
  DECLARE v_Mensaje VARCHAR(200);
  DECLARE v_Op VARCHAR(50) DEFAULT UPPER(TRIM(IFNULL(p_Operacion, '')));
  DECLARE v_Nro INT;
  SET p_IDTransaccionVenta = NULLIF(p_IDTransaccionVenta, 0);
  body: BEGIN
    IF v_Op = 'INS' THEN
      IF p_IDTransaccionVenta IS NOT NULL AND NOT EXISTS (SELECT 1 FROM Venta WHERE IDEntidad = p_IDEntidad
                                                          AND IDTransaccion = p_IDTransaccionVenta AND Anulado = 0) THEN
        SET v_Mensaje = 'Seleccione una factura valida!'; LEAVE body;
      END IF;
      IF IFNULL(p_ParaAnulacion, 0) = 1 AND p_IDTransaccionVenta IS NULL THEN
        SET v_Mensaje = 'Seleccione la factura a anular!'; LEAVE body;
      END IF;
      IF NOT EXISTS (SELECT 1 FROM Cliente WHERE IDEntidad = p_IDEntidad AND ID = p_IDCliente) THEN
        SET v_Mensaje = 'Seleccione un cliente valido!'; LEAVE body;
      END IF;
      CALL SpPuntoExpedicionNumero(p_IDEntidad, p_IDPuntoExpedicion, p_NroComprobante, 'N', v_Nro, v_Mensaje);
      IF v_Mensaje IS NOT NULL THEN LEAVE body; END IF;
      INSERT INTO Transaccion (IDEntidad, IDOperacion, IDUsuario, IDSucursal, IDDeposito, IDTerminal)
      VALUES (p_IDEntidad, p_IDOperacion, p_IDUsuario, p_IDSucursal, p_IDDeposito, p_IDTerminal);
      SET p_IDTransaccion = LAST_INSERT_ID();
      IF IFNULL(p_Numero, 0) <= 0 OR EXISTS (SELECT 1 FROM NotaCredito WHERE IDEntidad = p_IDEntidad AND Numero = p_Numero) THEN
        SET p_Numero = (SELECT IFNULL(MAX(Numero), 0) + 1 FROM NotaCredito WHERE IDEntidad = p_IDEntidad);
      END IF;
      INSERT INTO NotaCredito (IDTransaccion, IDEntidad, Numero, IDPuntoExpedicion, IDTipoComprobante, NroComprobante, Comprobante,
                               Timbrado, IDSucursal, IDDeposito, IDTerminal, IDTransaccionCaja, IDTransaccionVenta, IDCliente, Telefono,
                               Direccion, Email, FechaEmision, ParaAnulacion)
      SELECT p_IDTransaccion, p_IDEntidad, p_Numero, P.ID, P.IDTipoComprobante, v_Nro,
             CONCAT(P.ReferenciaSucursal, '-', P.ReferenciaPunto, '-', LPAD(v_Nro, 7, '0')), P.Timbrado, IFNULL(p_IDSucursal, P.IDSucursal),
             p_IDDeposito, p_IDTerminal, NULLIF(p_IDTransaccionCaja, 0), p_IDTransaccionVenta, p_IDCliente, IFNULL(p_Telefono, ''),
             IFNULL(p_Direccion, ''), IFNULL(p_Email, ''), IFNULL(p_FechaEmision, NOW()), IFNULL(p_ParaAnulacion, 0)
      FROM VPuntoExpedicion P WHERE P.IDEntidad = p_IDEntidad AND P.ID = p_IDPuntoExpedicion;
      UPDATE PuntoExpedicion SET ProximoNumero = GREATEST(ProximoNumero, v_Nro + 1) WHERE IDEntidad = p_IDEntidad AND ID = p_IDPuntoExpedicion;
      IF IFNULL(p_ParaAnulacion, 0) = 1 THEN
        INSERT INTO DetalleNotaCredito (IDEntidad, IDTransaccion, ID, IDProducto, IDDeposito, Observacion, IDImpuesto, Cantidad,
                                        PrecioUnitario, CostoUnitario, Total, TotalImpuesto, TotalDiscriminado)
        SELECT DV.IDEntidad, p_IDTransaccion, DV.ID, DV.IDProducto, V.IDDeposito, 'Anulacion de factura', DV.IDImpuesto, DV.Cantidad,
               DV.PrecioUnitario - DV.DescuentoUnitario, DV.CostoUnitario, DV.Total, DV.TotalImpuesto, DV.TotalDiscriminado
        FROM DetalleVenta DV JOIN Venta V ON V.IDTransaccion = DV.IDTransaccion WHERE DV.IDTransaccion = p_IDTransaccionVenta;
        CALL SpNotaCreditoProcesar(p_IDTransaccion);
      END IF;
      SET v_Procesado = 1, v_Mensaje = 'Nota de credito guardada';
    ELSEIF v_Op IN ('PROCESAR', 'DEL') THEN
      IF NOT EXISTS (SELECT 1 FROM NotaCredito WHERE IDEntidad = p_IDEntidad AND IDTransaccion = p_IDTransaccion) THEN
        SET v_Mensaje = 'La nota de credito no existe!'; LEAVE body;
      END IF;
      IF EXISTS (SELECT 1 FROM NotaCredito WHERE IDTransaccion = p_IDTransaccion AND Anulado = 1) THEN
        SET v_Mensaje = 'La nota de credito esta anulada!'; LEAVE body;
      END IF;
      IF v_Op = 'PROCESAR' THEN
        IF EXISTS (SELECT 1 FROM NotaCredito WHERE IDTransaccion = p_IDTransaccion AND Procesado = 1) THEN
          SET v_Mensaje = 'La nota de credito ya fue procesada!'; LEAVE body;
        END IF;
        IF NOT EXISTS (SELECT 1 FROM DetalleNotaCredito WHERE IDTransaccion = p_IDTransaccion) THEN
          SET v_Mensaje = 'La nota de credito no tiene detalle!'; LEAVE body;
        END IF;
        CALL SpNotaCreditoProcesar(p_IDTransaccion);
        SET v_Procesado = 1, v_Mensaje = 'Nota de credito procesada';
      ELSEIF EXISTS (SELECT 1 FROM NotaCredito WHERE IDTransaccion = p_IDTransaccion AND Procesado = 1) THEN
        CALL SpExistenciaRevertir(p_IDEntidad, p_IDTransaccion);
        UPDATE NotaCredito SET Anulado = 1, FechaAnulacion = NOW(), IDUsuarioAnulacion = p_IDUsuario WHERE IDTransaccion = p_IDTransaccion;
        CALL SpVentaSaldo((SELECT IDTransaccionVenta FROM NotaCredito WHERE IDTransaccion = p_IDTransaccion));
        SET v_Procesado = 1, v_Mensaje = 'Nota de credito anulada';
      ELSE
        DELETE FROM DetalleImpuesto WHERE IDTransaccion = p_IDTransaccion;
        DELETE FROM DetalleNotaCredito WHERE IDTransaccion = p_IDTransaccion;
        DELETE FROM NotaCredito WHERE IDTransaccion = p_IDTransaccion;
        SET v_Procesado = 1, v_Mensaje = 'Nota de credito eliminada';
      END IF;
    ELSE
      SET v_Mensaje = 'Operacion no valida!';
    END IF;
  END body;
  SELECT v_Procesado AS Procesado, v_Mensaje AS Mensaje, IFNULL(p_IDTransaccion, 0) AS IDTransaccion;
END $$

-- frmNotaCredito: one line (@Total with tax for @Cantidad units) of an unprocessed credit note; its
-- tax is the one the product had on the credited sale, else the product's own.
CREATE PROCEDURE SpNotaCreditoDetalle(p_IDEntidad INT, p_IDTransaccion INT, p_IDProducto INT, p_IDDeposito INT,
  p_Observacion VARCHAR(500), p_Cantidad DECIMAL(18,3), p_Total DECIMAL(18,2))
BEGIN
  DECLARE v_Procesado BIT(1) DEFAULT 0;
  DECLARE v_Mensaje VARCHAR(200);
  DECLARE v_Impuesto INT;
  DECLARE v_Factor DECIMAL(18,4);
  SET v_Impuesto = IFNULL((SELECT MIN(DV.IDImpuesto) FROM DetalleVenta DV JOIN NotaCredito N ON N.IDTransaccionVenta = DV.IDTransaccion
                           WHERE N.IDTransaccion = p_IDTransaccion AND DV.IDProducto = p_IDProducto),
                          (SELECT IDImpuesto FROM Producto WHERE IDEntidad = p_IDEntidad AND ID = p_IDProducto));
  SET v_Factor = (SELECT FactorImpuesto FROM Impuesto WHERE IDEntidad = p_IDEntidad AND ID = v_Impuesto);
  IF NOT EXISTS (SELECT 1 FROM NotaCredito WHERE IDEntidad = p_IDEntidad AND IDTransaccion = p_IDTransaccion AND Procesado = 0
                   AND Anulado = 0) THEN
    SET v_Mensaje = 'La nota de credito no existe o ya fue procesada!';
  ELSEIF NOT EXISTS (SELECT 1 FROM Producto WHERE IDEntidad = p_IDEntidad AND ID = p_IDProducto) THEN
    SET v_Mensaje = 'Producto no encontrado!';
  ELSEIF IFNULL(p_Cantidad, 0) <= 0 OR IFNULL(p_Total, 0) < 0 THEN
    SET v_Mensaje = 'Cantidad o importe no validos!';
  ELSE
    INSERT INTO DetalleNotaCredito (IDEntidad, IDTransaccion, ID, IDProducto, IDDeposito, Observacion, IDImpuesto, Cantidad,
                                    PrecioUnitario, CostoUnitario, Total, TotalImpuesto, TotalDiscriminado)
    SELECT p_IDEntidad, p_IDTransaccion, (SELECT IFNULL(MAX(ID), 0) + 1 FROM DetalleNotaCredito WHERE IDTransaccion = p_IDTransaccion),
           P.ID, IFNULL(NULLIF(p_IDDeposito, 0), (SELECT IDDeposito FROM NotaCredito WHERE IDTransaccion = p_IDTransaccion)),
           IFNULL(p_Observacion, ''), v_Impuesto, p_Cantidad, ROUND(p_Total / p_Cantidad, 2), P.CostoPromedio, p_Total,
           ROUND(IF(IFNULL(v_Factor, 0) > 0, p_Total / v_Factor, 0), 2), p_Total - ROUND(IF(IFNULL(v_Factor, 0) > 0, p_Total / v_Factor, 0), 2)
    FROM Producto P WHERE P.IDEntidad = p_IDEntidad AND P.ID = p_IDProducto;
    SET v_Procesado = 1, v_Mensaje = 'Registro guardado';
  END IF;
  SELECT v_Procesado AS Procesado, v_Mensaje AS Mensaje;
END $$

DELIMITER ;
