-- Sales, payments and receipts. frmFormaPago records each payment of a ticket (@Operacion
-- TICKET) or of a receipt (RECIBO) in FormaPago: cash (SpEfectivo: the amount applied, what was
-- handed over and the change), cards (SpPagoTarjeta: 1 debit, 2 credit) and documents /
-- transfers (SpPagoDocumento); then SpTicketCobrar settles the ticket. A receipt (Recibo) pays
-- credit tickets (ReciboTicket lowers each ticket's Saldo, and its sale's). Every payment carries
-- the register of its document (IDTransaccionCaja): VCaja adds up the cash of a register.

CREATE TABLE FormaPago (
  IDEntidad INT NOT NULL,
  IDTransaccion INT NOT NULL,                  -- the ticket or receipt paid
  ID INT NOT NULL,
  IDTransaccionCaja INT NULL,
  Tipo VARCHAR(20) NOT NULL,                   -- EFECTIVO, TARJETA, DOCUMENTO
  Detalle VARCHAR(100) NOT NULL DEFAULT '',    -- Efectivo, Credito / Debito, the document type
  IDTipoTarjeta INT NULL,
  IDTipoComprobante INT NULL,
  Boleta VARCHAR(50) NOT NULL DEFAULT '',
  Importe DECIMAL(18,2) NOT NULL DEFAULT 0,
  Entregado DECIMAL(18,2) NOT NULL DEFAULT 0,
  Vuelto DECIMAL(18,2) NOT NULL DEFAULT 0,
  Observacion VARCHAR(500) NOT NULL DEFAULT '',
  Recibo INT NULL,
  Fecha DATETIME NOT NULL DEFAULT CURRENT_TIMESTAMP,
  Anulado BIT(1) NOT NULL DEFAULT 0,
  PRIMARY KEY (IDTransaccion, ID),
  KEY (IDTransaccionCaja)
);

CREATE TABLE Recibo (
  IDTransaccion INT NOT NULL PRIMARY KEY,
  IDEntidad INT NOT NULL,
  Numero INT NOT NULL,
  IDCliente INT NOT NULL,
  Fecha DATETIME NOT NULL,
  Monto DECIMAL(18,2) NOT NULL DEFAULT 0,
  Observacion VARCHAR(500) NOT NULL DEFAULT '',
  IDTransaccionCaja INT NULL,
  IDSucursal INT NULL,
  Cobrado BIT(1) NOT NULL DEFAULT 0,
  Anulado BIT(1) NOT NULL DEFAULT 0,
  FechaAnulacion DATETIME NULL,
  IDUsuarioAnulacion INT NULL,
  KEY (IDEntidad, Numero)
);

CREATE TABLE ReciboTicket (
  IDEntidad INT NOT NULL,
  IDTransaccionRecibo INT NOT NULL,
  IDTransaccionTicket INT NOT NULL,
  Importe DECIMAL(18,2) NOT NULL DEFAULT 0,
  PRIMARY KEY (IDTransaccionRecibo, IDTransaccionTicket),
  KEY (IDTransaccionTicket)
);

CREATE VIEW VFormaPago AS
  SELECT IDEntidad, IDTransaccion, ID, CASE Tipo WHEN 'EFECTIVO' THEN 'Efectivo' WHEN 'TARJETA' THEN 'Tarjeta' ELSE 'Documento' END AS FormaPago,
         Detalle AS Tipo, IDTipoComprobante, CAST(IF(Boleta REGEXP '^[0-9]+$', Boleta, 0) AS DECIMAL(18,0)) AS Boleta, Importe,
         Observacion, Entregado, Vuelto, Recibo, IDTransaccionCaja, Fecha, Anulado
  FROM FormaPago;

CREATE VIEW VFormaPagoTarjeta AS
  SELECT IDEntidad, IDTransaccion, ID, Detalle AS Tipo, IDTipoTarjeta, CAST(IF(Boleta REGEXP '^[0-9]+$', Boleta, 0) AS DECIMAL(18,0)) AS Boleta,
         Importe, Observacion
  FROM FormaPago WHERE Tipo = 'TARJETA';

CREATE VIEW VFormaPagoDocumento AS
  SELECT IDEntidad, IDTransaccion, ID, Detalle AS Tipo, IDTipoComprobante, CAST(IF(Boleta REGEXP '^[0-9]+$', Boleta, 0) AS DECIMAL(18,0)) AS Boleta,
         Importe, Observacion
  FROM FormaPago WHERE Tipo = 'DOCUMENTO';

CREATE VIEW VDetalleEfectivo AS
  SELECT IDEntidad, IDTransaccion, ID, Importe AS Total, Entregado, Vuelto FROM FormaPago WHERE Tipo = 'EFECTIVO';

-- Payments per kind, of a ticket or receipt and, through its tickets, of a sale.
CREATE VIEW VFormaPagoAgrupado AS
  SELECT F.IDEntidad, F.IDTransaccion,
         IF(F.Tipo = 'EFECTIVO', 'EFECTIVO', IF(F.Tipo = 'TARJETA', CONCAT('TARJETA ', UPPER(F.Detalle)), UPPER(F.Detalle))) AS FormaPago,
         SUM(F.Importe) AS Importe, SUM(F.Vuelto) AS Vuelto
  FROM FormaPago F WHERE F.Anulado = 0
  GROUP BY F.IDEntidad, F.IDTransaccion, 3
  UNION ALL
  SELECT F.IDEntidad, T.IDTransaccionVenta,
         IF(F.Tipo = 'EFECTIVO', 'EFECTIVO', IF(F.Tipo = 'TARJETA', CONCAT('TARJETA ', UPPER(F.Detalle)), UPPER(F.Detalle))),
         SUM(F.Importe), SUM(F.Vuelto)
  FROM FormaPago F JOIN Ticket T ON T.IDTransaccion = F.IDTransaccion
  WHERE F.Anulado = 0 AND T.IDTransaccionVenta IS NOT NULL AND T.Facturado = 1
  GROUP BY F.IDEntidad, T.IDTransaccionVenta, 3;

CREATE VIEW VRecibo AS
  SELECT R.IDEntidad, R.IDTransaccion, R.Numero, R.Fecha, R.IDCliente, IFNULL(C.RazonSocial, '') AS Cliente, IFNULL(C.RUC, '') AS RUC,
         R.Observacion, R.Monto, R.IDSucursal, IFNULL(S.Descripcion, '') AS Sucursal, R.IDTransaccionCaja, R.Cobrado, R.Anulado,
         R.Anulado AS Estado, IF(R.Anulado = 1, 'ANULADO', 'ACTIVO') AS EstadoTicket, R.FechaAnulacion, IFNULL(U.Usuario, '') AS Usuario,
         T.Fecha AS FechaTransaccion
  FROM Recibo R
  JOIN Transaccion T ON T.IDTransaccion = R.IDTransaccion
  LEFT JOIN Cliente C ON C.IDEntidad = R.IDEntidad AND C.ID = R.IDCliente
  LEFT JOIN Sucursal S ON S.IDEntidad = R.IDEntidad AND S.ID = R.IDSucursal
  LEFT JOIN Usuario U ON U.IDEntidad = R.IDEntidad AND U.ID = T.IDUsuario;

CREATE VIEW VReciboTicket AS
  SELECT RT.IDEntidad, RT.IDTransaccionRecibo, RT.IDTransaccionTicket, R.IDSucursal, R.Cliente, R.Numero, R.Fecha,
         CONCAT('TICKET ', T.Numero) AS Comprobante, T.Fecha AS FechaTicket, T.ComprobanteVenta AS Factura,
         IFNULL(CONCAT('CAJ-', LPAD(K.Numero, 6, '0')), '') AS Caja, R.Observacion, R.Anulado, T.Saldo, T.Total, RT.Importe
  FROM ReciboTicket RT
  JOIN VRecibo R ON R.IDTransaccion = RT.IDTransaccionRecibo
  JOIN VTicket T ON T.IDTransaccion = RT.IDTransaccionTicket
  LEFT JOIN Caja K ON K.IDTransaccion = R.IDTransaccionCaja;

-- A register with what it took in cash (cash payments and cash put in) and paid out; SaldoCaja is
-- what the drawer should hold.
CREATE VIEW VCaja AS
  SELECT C.IDEntidad, C.IDTransaccion, C.Numero, CONCAT('CAJ-', LPAD(C.Numero, 6, '0')) AS Comprobante, C.IDSucursal,
         IFNULL(S.Codigo, '') AS CodigoSucursal, IFNULL(S.Descripcion, '') AS Sucursal, C.IDDeposito, C.IDTerminal,
         IFNULL(TE.Descripcion, '') AS Terminal, C.IDUsuario, IFNULL(U.Usuario, '') AS Usuario, C.Apertura, C.Apertura AS FechaApertura,
         DATE_FORMAT(C.Apertura, '%d/%m/%Y') AS Fecha, DATE_FORMAT(C.Apertura, '%H:%i:%s') AS Hora,
         DATE_FORMAT(C.Apertura, '%H:%i:%s') AS HoraApertura, C.Cierre AS FechaCierre,
         IFNULL(DATE_FORMAT(C.Cierre, '%H:%i:%s'), '') AS HoraCierre, C.ImporteApertura,
         (SELECT IFNULL(SUM(F.Importe), 0) FROM FormaPago F WHERE F.IDTransaccionCaja = C.IDTransaccion AND F.Tipo = 'EFECTIVO' AND F.Anulado = 0)
         + (SELECT IFNULL(SUM(M.Total), 0) FROM MovimientoCaja M WHERE M.IDTransaccionCaja = C.IDTransaccion AND M.Ingreso = 1 AND M.Anulado = 0)
           AS TotalEntrada,
         (SELECT IFNULL(SUM(M.Total), 0) FROM MovimientoCaja M WHERE M.IDTransaccionCaja = C.IDTransaccion AND M.Egreso = 1 AND M.Anulado = 0)
           AS TotalSalida,
         C.ImporteApertura
         + (SELECT IFNULL(SUM(F.Importe), 0) FROM FormaPago F WHERE F.IDTransaccionCaja = C.IDTransaccion AND F.Tipo = 'EFECTIVO' AND F.Anulado = 0)
         + (SELECT IFNULL(SUM(M.Total), 0) FROM MovimientoCaja M WHERE M.IDTransaccionCaja = C.IDTransaccion AND M.Ingreso = 1 AND M.Anulado = 0)
         - (SELECT IFNULL(SUM(M.Total), 0) FROM MovimientoCaja M WHERE M.IDTransaccionCaja = C.IDTransaccion AND M.Egreso = 1 AND M.Anulado = 0)
           AS SaldoCaja,
         (SELECT IFNULL(SUM(F.Importe), 0) FROM FormaPago F WHERE F.IDTransaccionCaja = C.IDTransaccion AND F.Anulado = 0) AS TotalCobrado,
         (SELECT COUNT(*) FROM Ticket T WHERE T.IDTransaccionCaja = C.IDTransaccion AND T.Anulado = 0 AND T.Cerrado = 1) AS Tickets,
         C.Rendicion, C.Observacion, C.ObservacionCierre, C.Cerrado, IF(C.Cerrado = 1, 'CERRADA', 'ABIERTA') AS Estado
  FROM Caja C
  LEFT JOIN Sucursal S ON S.IDEntidad = C.IDEntidad AND S.ID = C.IDSucursal
  LEFT JOIN Terminal TE ON TE.IDEntidad = C.IDEntidad AND TE.ID = C.IDTerminal
  LEFT JOIN Usuario U ON U.IDEntidad = C.IDEntidad AND U.ID = C.IDUsuario;

DELIMITER $$

-- frmTicketRecibo: the next receipt number.
CREATE FUNCTION FNroRecibo(p_IDEntidad INT) RETURNS INT NOT DETERMINISTIC READS SQL DATA
  RETURN (SELECT IFNULL(MAX(Numero), 0) + 1 FROM Recibo WHERE IDEntidad = p_IDEntidad) $$

-- One payment of a ticket or receipt, in the register of that document.
CREATE PROCEDURE SpFormaPagoAgregar(p_IDEntidad INT, p_IDTransaccion INT, p_Tipo VARCHAR(20), p_Detalle VARCHAR(100),
  p_Importe DECIMAL(18,2), p_Entregado DECIMAL(18,2), p_IDTipoTarjeta INT, p_IDTipoComprobante INT, p_Boleta VARCHAR(50),
  p_Observacion VARCHAR(500), p_Recibo INT)
BEGIN
  DECLARE v_ID, v_Caja INT;
  SET v_ID = (SELECT IFNULL(MAX(ID), 0) + 1 FROM FormaPago WHERE IDTransaccion = p_IDTransaccion),
      v_Caja = IFNULL((SELECT IDTransaccionCaja FROM Ticket WHERE IDTransaccion = p_IDTransaccion),
                      (SELECT IDTransaccionCaja FROM Recibo WHERE IDTransaccion = p_IDTransaccion));
  INSERT INTO FormaPago (IDEntidad, IDTransaccion, ID, IDTransaccionCaja, Tipo, Detalle, IDTipoTarjeta, IDTipoComprobante, Boleta,
                         Importe, Entregado, Vuelto, Observacion, Recibo)
  VALUES (p_IDEntidad, p_IDTransaccion, v_ID, v_Caja, p_Tipo, IFNULL(p_Detalle, ''), p_IDTipoTarjeta, NULLIF(p_IDTipoComprobante, 0),
          IFNULL(p_Boleta, ''), p_Importe, GREATEST(IFNULL(p_Entregado, p_Importe), p_Importe),
          GREATEST(IFNULL(p_Entregado, p_Importe) - p_Importe, 0), IFNULL(p_Observacion, ''), NULLIF(p_Recibo, 0));
END $$

-- Why a payment of @IDTransaccion (@Operacion TICKET: a pending ticket, RECIBO: a receipt) is refused, or NULL.
CREATE FUNCTION FFormaPagoValidar(p_IDEntidad INT, p_Operacion VARCHAR(50), p_IDTransaccion INT, p_Importe DECIMAL(18,2))
  RETURNS VARCHAR(200) NOT DETERMINISTIC READS SQL DATA
BEGIN
  IF UPPER(TRIM(IFNULL(p_Operacion, 'TICKET'))) IN ('RECIBO', 'COBRORECIBO') THEN
    IF NOT EXISTS (SELECT 1 FROM Recibo WHERE IDEntidad = p_IDEntidad AND IDTransaccion = p_IDTransaccion AND Anulado = 0) THEN
      RETURN 'El recibo no existe!';
    END IF;
  ELSEIF NOT EXISTS (SELECT 1 FROM Ticket WHERE IDEntidad = p_IDEntidad AND IDTransaccion = p_IDTransaccion) THEN
    RETURN 'El ticket no existe!';
  ELSEIF (SELECT FTicketEstado(Anulado, Facturado, Credito, Cancelado, Presupuesto) FROM Ticket
          WHERE IDTransaccion = p_IDTransaccion) NOT IN ('Pendiente', 'Presupuesto') THEN
    RETURN 'El ticket ya no esta pendiente de cobro!';
  END IF;
  IF IFNULL(p_Importe, 0) <= 0 THEN RETURN 'El importe debe ser mayor a cero!'; END IF;
  RETURN NULL;
END $$

-- frmFormaPago: the cash part; @Total is applied, @Entregado was handed over (the rest is change).
CREATE PROCEDURE SpEfectivo(p_IDEntidad INT, p_Operacion VARCHAR(50), p_IDTransaccion INT, p_Total DECIMAL(18,2),
  p_Entregado DECIMAL(18,2), p_IDOperacion INT, p_IDUsuario INT, p_IDSucursal INT, p_IDDeposito INT, p_IDTerminal INT,
  p_Recibo INT)
BEGIN
  DECLARE v_Mensaje VARCHAR(200) DEFAULT FFormaPagoValidar(p_IDEntidad, p_Operacion, p_IDTransaccion, p_Total);
  IF v_Mensaje IS NULL THEN
    CALL SpFormaPagoAgregar(p_IDEntidad, p_IDTransaccion, 'EFECTIVO', 'Efectivo', p_Total, p_Entregado, NULL, NULL, '', '', p_Recibo);
  END IF;
  SELECT FBit(v_Mensaje IS NULL) AS Procesado, IFNULL(v_Mensaje, 'Pago registrado') AS Mensaje;
END $$

-- frmFormaPago: a card payment of @Importe (@IDTipoTarjeta 1 debit, 2 credit; @Boleta the voucher).
CREATE PROCEDURE SpPagoTarjeta(p_IDEntidad INT, p_Operacion VARCHAR(50), p_IDTransaccion INT, p_Importe DECIMAL(18,2),
  p_Total DECIMAL(18,2), p_IDTipoTarjeta INT, p_Boleta VARCHAR(50), p_Observacion VARCHAR(500), p_IDOperacion INT,
  p_IDUsuario INT, p_IDSucursal INT, p_IDDeposito INT, p_IDTerminal INT, p_Recibo INT, p_Entregado DECIMAL(18,2))
BEGIN
  DECLARE v_Mensaje VARCHAR(200) DEFAULT FFormaPagoValidar(p_IDEntidad, p_Operacion, p_IDTransaccion, p_Importe);
  IF v_Mensaje IS NULL THEN
    CALL SpFormaPagoAgregar(p_IDEntidad, p_IDTransaccion, 'TARJETA', IF(p_IDTipoTarjeta = 2, 'Credito', 'Debito'), p_Importe, NULL,
                            IFNULL(p_IDTipoTarjeta, 1), NULL, p_Boleta, p_Observacion, p_Recibo);
  END IF;
  SELECT FBit(v_Mensaje IS NULL) AS Procesado, IFNULL(v_Mensaje, 'Pago registrado') AS Mensaje;
END $$

-- frmFormaPago: a document or transfer of @Importe (@TipoDocumento its description).
CREATE PROCEDURE SpPagoDocumento(p_IDEntidad INT, p_Operacion VARCHAR(50), p_IDTransaccion INT, p_Importe DECIMAL(18,2),
  p_Total DECIMAL(18,2), p_TipoDocumento VARCHAR(100), p_IDTipoComprobante INT, p_Boleta VARCHAR(50), p_Observacion VARCHAR(500),
  p_IDOperacion INT, p_IDUsuario INT, p_IDSucursal INT, p_IDDeposito INT, p_IDTerminal INT, p_Recibo INT,
  p_IDTransaccionCaja INT, p_TotalDescuento DECIMAL(18,2), p_IDVendedor INT)
BEGIN
  DECLARE v_Mensaje VARCHAR(200) DEFAULT FFormaPagoValidar(p_IDEntidad, p_Operacion, p_IDTransaccion, p_Importe);
  IF v_Mensaje IS NULL THEN
    CALL SpFormaPagoAgregar(p_IDEntidad, p_IDTransaccion, 'DOCUMENTO', IFNULL(NULLIF(TRIM(p_TipoDocumento), ''), 'Documento'),
                            p_Importe, NULL, NULL, p_IDTipoComprobante, p_Boleta, p_Observacion, p_Recibo);
  END IF;
  SELECT FBit(v_Mensaje IS NULL) AS Procesado, IFNULL(v_Mensaje, 'Pago registrado') AS Mensaje;
END $$

-- frmTicketRecibo (INS: returns IDTransaccion; its tickets follow with SpReciboTicket, its payments
-- with frmFormaPago) and frmReciboRegistrado (ANULAR: the tickets owe again, payments annulled).
CREATE PROCEDURE SpRecibo(p_IDEntidad INT, p_Operacion VARCHAR(50), p_Numero INT, p_IDTransaccion INT, p_IDOperacion INT,
  p_IDUsuario INT, p_IDSucursal INT, p_IDDeposito INT, p_IDTerminal INT, p_IDCliente INT, p_Monto DECIMAL(18,2),
  p_Fecha DATETIME, p_Observacion VARCHAR(500), p_IDTransaccionCaja INT)
BEGIN
  DECLARE v_Procesado BIT(1) DEFAULT 0;
  DECLARE v_Mensaje VARCHAR(200);
  DECLARE v_Op VARCHAR(50) DEFAULT UPPER(TRIM(IFNULL(p_Operacion, '')));
  DECLARE v_Venta INT;
  IF v_Op = 'INS' THEN
    IF IFNULL(p_Numero, 0) <= 0 THEN
      SET v_Mensaje = 'Ingrese correctamente un numero de recibo!';
    ELSEIF EXISTS (SELECT 1 FROM Recibo WHERE IDEntidad = p_IDEntidad AND Numero = p_Numero) THEN
      SET v_Mensaje = 'El numero de recibo ya existe!';
    ELSEIF NOT EXISTS (SELECT 1 FROM Cliente WHERE IDEntidad = p_IDEntidad AND ID = p_IDCliente) THEN
      SET v_Mensaje = 'Seleccione un cliente valido!';
    ELSEIF IFNULL(p_Monto, 0) <= 0 THEN
      SET v_Mensaje = 'El recibo no tiene importe!';
    ELSEIF IFNULL(p_IDTransaccionCaja, 0) > 0 AND NOT EXISTS (SELECT 1 FROM Caja WHERE IDTransaccion = p_IDTransaccionCaja AND Cerrado = 0) THEN
      SET v_Mensaje = 'La caja no esta abierta!';
    ELSE
      INSERT INTO Transaccion (IDEntidad, IDOperacion, IDUsuario, IDSucursal, IDDeposito, IDTerminal)
      VALUES (p_IDEntidad, p_IDOperacion, p_IDUsuario, p_IDSucursal, p_IDDeposito, p_IDTerminal);
      SET p_IDTransaccion = LAST_INSERT_ID();
      INSERT INTO Recibo (IDTransaccion, IDEntidad, Numero, IDCliente, Fecha, Monto, Observacion, IDTransaccionCaja, IDSucursal)
      VALUES (p_IDTransaccion, p_IDEntidad, p_Numero, p_IDCliente, IFNULL(p_Fecha, NOW()), p_Monto, IFNULL(p_Observacion, ''),
              NULLIF(p_IDTransaccionCaja, 0), p_IDSucursal);
      SET v_Procesado = 1, v_Mensaje = 'Recibo guardado';
    END IF;
  ELSEIF v_Op = 'ANULAR' THEN
    IF NOT EXISTS (SELECT 1 FROM Recibo WHERE IDEntidad = p_IDEntidad AND IDTransaccion = p_IDTransaccion) THEN
      SET v_Mensaje = 'El recibo no existe!';
    ELSEIF EXISTS (SELECT 1 FROM Recibo WHERE IDTransaccion = p_IDTransaccion AND Anulado = 1) THEN
      SET v_Mensaje = 'El recibo ya esta anulado!';
    ELSE
      UPDATE Ticket T JOIN ReciboTicket RT ON RT.IDTransaccionTicket = T.IDTransaccion
         SET T.Saldo = T.Saldo + RT.Importe
       WHERE RT.IDTransaccionRecibo = p_IDTransaccion;
      SET v_Venta = (SELECT MIN(T.IDTransaccionVenta) FROM ReciboTicket RT JOIN Ticket T ON T.IDTransaccion = RT.IDTransaccionTicket
                     WHERE RT.IDTransaccionRecibo = p_IDTransaccion AND T.Facturado = 1);
      WHILE v_Venta IS NOT NULL DO
        CALL SpVentaSaldo(v_Venta);
        SET v_Venta = (SELECT MIN(T.IDTransaccionVenta) FROM ReciboTicket RT JOIN Ticket T ON T.IDTransaccion = RT.IDTransaccionTicket
                       WHERE RT.IDTransaccionRecibo = p_IDTransaccion AND T.Facturado = 1 AND T.IDTransaccionVenta > v_Venta);
      END WHILE;
      UPDATE FormaPago SET Anulado = 1 WHERE IDTransaccion = p_IDTransaccion;
      UPDATE Recibo SET Anulado = 1, FechaAnulacion = NOW(), IDUsuarioAnulacion = p_IDUsuario WHERE IDTransaccion = p_IDTransaccion;
      SET v_Procesado = 1, v_Mensaje = 'Recibo anulado';
    END IF;
  ELSE
    SET v_Mensaje = 'Operacion no valida!';
  END IF;
  SELECT v_Procesado AS Procesado, v_Mensaje AS Mensaje, IFNULL(p_IDTransaccion, 0) AS IDTransaccion;
END $$

-- frmTicketRecibo: @Importe of a credit ticket paid by the receipt (no more than it owes).
CREATE PROCEDURE SpReciboTicket(p_IDEntidad INT, p_IDTransaccionRecibo INT, p_IDTransaccionTicket INT, p_Importe DECIMAL(18,2),
  p_NumeroRecibo INT, p_Operacion VARCHAR(50), p_IDOperacion INT, p_IDUsuario INT, p_IDSucursal INT, p_IDDeposito INT,
  p_IDTerminal INT)
BEGIN
  DECLARE v_Procesado BIT(1) DEFAULT 0;
  DECLARE v_Mensaje VARCHAR(200);
  DECLARE v_Saldo DECIMAL(18,2);
  SET v_Saldo = (SELECT Saldo FROM Ticket WHERE IDEntidad = p_IDEntidad AND IDTransaccion = p_IDTransaccionTicket
                 AND Credito = 1 AND Anulado = 0);
  IF UPPER(TRIM(IFNULL(p_Operacion, 'INS'))) <> 'INS' THEN
    SET v_Mensaje = 'Operacion no valida!';
  ELSEIF NOT EXISTS (SELECT 1 FROM Recibo WHERE IDEntidad = p_IDEntidad AND IDTransaccion = p_IDTransaccionRecibo AND Anulado = 0) THEN
    SET v_Mensaje = 'El recibo no existe!';
  ELSEIF v_Saldo IS NULL THEN
    SET v_Mensaje = 'El ticket no es un ticket a credito!';
  ELSEIF IFNULL(p_Importe, 0) <= 0 OR p_Importe > v_Saldo THEN
    SET v_Mensaje = CONCAT('El importe debe ser mayor a cero y no superar el saldo (', FORMAT(v_Saldo, 0, 'es_PY'), ')!');
  ELSE
    INSERT INTO ReciboTicket (IDEntidad, IDTransaccionRecibo, IDTransaccionTicket, Importe)
    VALUES (p_IDEntidad, p_IDTransaccionRecibo, p_IDTransaccionTicket, p_Importe)
    ON DUPLICATE KEY UPDATE Importe = Importe + VALUES(Importe);
    UPDATE Ticket SET Saldo = Saldo - p_Importe, FechaUltimoPago = NOW() WHERE IDTransaccion = p_IDTransaccionTicket;
    CALL SpVentaSaldo((SELECT IDTransaccionVenta FROM Ticket WHERE IDTransaccion = p_IDTransaccionTicket AND Facturado = 1));
    SET v_Procesado = 1, v_Mensaje = 'Registro guardado';
  END IF;
  SELECT v_Procesado AS Procesado, v_Mensaje AS Mensaje;
END $$

DELIMITER ;
