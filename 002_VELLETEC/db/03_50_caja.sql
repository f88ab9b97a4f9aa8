-- Sales, cash registers: a register (Caja) is opened on a terminal with an opening amount
-- and closed with the amount handed in (Rendicion); tickets, receipts, payments and cash in/out
-- movements (MovimientoCaja) carry its IDTransaccion (IDTransaccionCaja). VCaja, which adds up
-- the cash taken, is in 03_80_pagos.sql after the payment table.
-- One open register per terminal. Closing refuses while a ticket of the register holds lines and
-- is not charged; empty pending tickets of the register are dropped.

CREATE TABLE Caja (
  IDTransaccion INT NOT NULL PRIMARY KEY,
  IDEntidad INT NOT NULL,
  Numero INT NOT NULL,
  IDSucursal INT NOT NULL,
  IDDeposito INT NOT NULL,
  IDTerminal INT NOT NULL,
  IDUsuario INT NULL,
  Apertura DATETIME NOT NULL,
  ImporteApertura DECIMAL(18,2) NOT NULL DEFAULT 0,
  Observacion VARCHAR(500) NOT NULL DEFAULT '',
  Cerrado BIT(1) NOT NULL DEFAULT 0,
  Cierre DATETIME NULL,
  Rendicion DECIMAL(18,2) NOT NULL DEFAULT 0,
  ObservacionCierre VARCHAR(500) NOT NULL DEFAULT '',
  IDUsuarioCierre INT NULL,
  KEY (IDEntidad, IDTerminal, Apertura)
);

-- Cash put in (Ingreso) or taken out (Egreso) of a register, with voucher type ING / EGR.
CREATE TABLE MovimientoCaja (
  IDTransaccion INT NOT NULL PRIMARY KEY,
  IDEntidad INT NOT NULL,
  Numero INT NOT NULL,
  IDTransaccionCaja INT NOT NULL,
  IDSucursal INT NOT NULL,
  IDTerminal INT NOT NULL,
  Fecha DATETIME NOT NULL,
  IDTipoComprobante INT NULL,
  NroComprobante VARCHAR(50) NOT NULL DEFAULT '',
  Ingreso BIT(1) NOT NULL DEFAULT 0,
  Egreso BIT(1) NOT NULL DEFAULT 0,
  EntregadoRecibido VARCHAR(200) NOT NULL DEFAULT '',
  Observacion VARCHAR(500) NOT NULL DEFAULT '',
  Total DECIMAL(18,2) NOT NULL DEFAULT 0,
  Anulado BIT(1) NOT NULL DEFAULT 0,
  FechaAnulado DATETIME NULL,
  IDUsuarioAnulado INT NULL,
  KEY (IDTransaccionCaja)
);

CREATE VIEW VMovimientoCaja AS
  SELECT M.IDEntidad, M.IDTransaccion, M.Numero, M.IDTransaccionCaja, M.IDSucursal, M.IDTerminal, M.Fecha,
         M.IDTipoComprobante, IFNULL(TC.Codigo, '') AS TipoComprobante, M.NroComprobante, M.NroComprobante AS Comprobante,
         M.Ingreso, M.Egreso, IF(M.Ingreso = 1, 'INGRESO', 'EGRESO') AS Tipo, M.EntregadoRecibido, M.Observacion, M.Total,
         M.Anulado, M.FechaAnulado, IFNULL(UA.Usuario, '') AS UsuarioAnulado, IFNULL(U.Usuario, '') AS Usuario,
         T.Fecha AS FechaTransaccion
  FROM MovimientoCaja M
  JOIN Transaccion T ON T.IDTransaccion = M.IDTransaccion
  LEFT JOIN TipoComprobante TC ON TC.IDEntidad = M.IDEntidad AND TC.ID = M.IDTipoComprobante
  LEFT JOIN Usuario U ON U.IDEntidad = M.IDEntidad AND U.ID = T.IDUsuario
  LEFT JOIN Usuario UA ON UA.IDEntidad = M.IDEntidad AND UA.ID = M.IDUsuarioAnulado;

DELIMITER $$

-- frmApertura (APERTURA: returns the register's IDTransaccion) and frmCierreCaja (CIERRE of
-- @IDTransaccion with @Rendicion; its Mensaje is shown as the closing summary).
CREATE PROCEDURE SpCaja(p_IDEntidad INT, p_ImporteApertura DECIMAL(18,2), p_Observacion VARCHAR(500), p_Fecha DATETIME,
  p_Operacion VARCHAR(50), p_IDOperacion INT, p_IDSucursal INT, p_IDDeposito INT, p_IDTerminal INT, p_IDUsuario INT,
  p_IDTransaccion INT, p_Rendicion DECIMAL(18,2))
BEGIN
  DECLARE v_Procesado BIT(1) DEFAULT 0;
  DECLARE v_Mensaje VARCHAR(200);
  DECLARE v_Op VARCHAR(50) DEFAULT UPPER(TRIM(IFNULL(p_Operacion, '')));
  DECLARE v_Saldo DECIMAL(18,2);
  body: BEGIN
    IF v_Op = 'APERTURA' THEN
      IF EXISTS (SELECT 1 FROM Caja WHERE IDEntidad = p_IDEntidad AND IDTerminal = p_IDTerminal AND Cerrado = 0) THEN
        SET v_Mensaje = 'Ya existe una caja abierta en esta terminal!'; LEAVE body;
      END IF;
      IF NOT EXISTS (SELECT 1 FROM Deposito WHERE IDEntidad = p_IDEntidad AND ID = p_IDDeposito AND IDSucursal = p_IDSucursal) THEN
        SET v_Mensaje = 'Seleccione una sucursal y un deposito validos!'; LEAVE body;
      END IF;
      IF IFNULL(p_ImporteApertura, 0) < 0 THEN SET v_Mensaje = 'El importe de apertura no es valido!'; LEAVE body; END IF;
      INSERT INTO Transaccion (IDEntidad, IDOperacion, IDUsuario, IDSucursal, IDDeposito, IDTerminal)
      VALUES (p_IDEntidad, p_IDOperacion, p_IDUsuario, p_IDSucursal, p_IDDeposito, p_IDTerminal);
      SET p_IDTransaccion = LAST_INSERT_ID();
      INSERT INTO Caja (IDTransaccion, IDEntidad, Numero, IDSucursal, IDDeposito, IDTerminal, IDUsuario, Apertura,
                        ImporteApertura, Observacion)
      SELECT p_IDTransaccion, p_IDEntidad, IFNULL(MAX(Numero), 0) + 1, p_IDSucursal, p_IDDeposito, p_IDTerminal, p_IDUsuario,
             IFNULL(p_Fecha, NOW()), IFNULL(p_ImporteApertura, 0), IFNULL(p_Observacion, '')
      FROM Caja WHERE IDEntidad = p_IDEntidad;
      SET v_Procesado = 1, v_Mensaje = 'Caja abierta!';
    ELSEIF v_Op = 'CIERRE' THEN
      IF NOT EXISTS (SELECT 1 FROM Caja WHERE IDEntidad = p_IDEntidad AND IDTransaccion = p_IDTransaccion) THEN
        SET v_Mensaje = 'La caja no existe!'; LEAVE body;
      END IF;
      IF EXISTS (SELECT 1 FROM Caja WHERE IDTransaccion = p_IDTransaccion AND Cerrado = 1) THEN
        SET v_Mensaje = 'La caja ya esta cerrada!'; LEAVE body;
      END IF;
      IF EXISTS (SELECT 1 FROM Ticket T WHERE T.IDTransaccionCaja = p_IDTransaccion AND T.Cancelado = 0 AND T.Credito = 0
                   AND T.Anulado = 0 AND T.Presupuesto = 0
                   AND EXISTS (SELECT 1 FROM DetalleTicket D WHERE D.IDTransaccion = T.IDTransaccion)) THEN
        SET v_Mensaje = 'Existen tickets pendientes de cobro en la caja!'; LEAVE body;
      END IF;
      IF (SELECT TicketExigirFacturaCierreCaja FROM ConfiguracionesTPV C JOIN Caja K ON K.IDEntidad = C.IDEntidad
          AND K.IDSucursal = C.IDSucursal WHERE K.IDTransaccion = p_IDTransaccion) = 1
         AND EXISTS (SELECT 1 FROM Ticket WHERE IDTransaccionCaja = p_IDTransaccion AND Cancelado = 1 AND Facturado = 0
                       AND Anulado = 0) THEN
        SET v_Mensaje = 'Existen tickets cobrados sin factura en la caja!'; LEAVE body;
      END IF;
      DELETE T FROM Ticket T WHERE T.IDTransaccionCaja = p_IDTransaccion AND T.Cancelado = 0 AND T.Credito = 0
         AND T.Anulado = 0 AND T.Presupuesto = 0 AND NOT EXISTS (SELECT 1 FROM DetalleTicket D WHERE D.IDTransaccion = T.IDTransaccion);
      UPDATE Caja SET Cerrado = 1, Cierre = IFNULL(p_Fecha, NOW()), Rendicion = IFNULL(p_Rendicion, 0),
             ObservacionCierre = IFNULL(p_Observacion, ''), IDUsuarioCierre = p_IDUsuario
       WHERE IDTransaccion = p_IDTransaccion;
      SET v_Saldo = (SELECT SaldoCaja FROM VCaja WHERE IDTransaccion = p_IDTransaccion);
      SET v_Procesado = 1, v_Mensaje = CONCAT('Caja cerrada! Saldo: ', FORMAT(v_Saldo, 0, 'es_PY'), ' - Rendicion: ',
          FORMAT(IFNULL(p_Rendicion, 0), 0, 'es_PY'), ' - Diferencia: ', FORMAT(IFNULL(p_Rendicion, 0) - v_Saldo, 0, 'es_PY'));
    ELSE
      SET v_Mensaje = 'Operacion no valida!';
    END IF;
  END body;
  SELECT v_Procesado AS Procesado, v_Mensaje AS Mensaje, p_IDTransaccion AS IDTransaccion;
END $$

-- frmMovimientoCaja: INS / UPD / ANULAR of a cash in / out movement of an open register.
CREATE PROCEDURE SpMovimientoCaja(p_IDEntidad INT, p_Numero INT, p_IDTransaccion INT, p_Fecha DATETIME,
  p_IDTipoComprobante INT, p_Comprobante VARCHAR(50), p_Egreso TINYINT, p_Ingreso TINYINT, p_EntregadoRecibido VARCHAR(200),
  p_Observacion VARCHAR(500), p_Total DECIMAL(18,2), p_Anulado TINYINT, p_IDTransaccionCaja INT, p_Operacion VARCHAR(50),
  p_IDOperacion INT, p_IDUsuario INT, p_IDSucursal INT, p_IDDeposito INT, p_IDTerminal INT)
BEGIN
  DECLARE v_Procesado BIT(1) DEFAULT 0;
  DECLARE v_Mensaje VARCHAR(200);
  DECLARE v_Op VARCHAR(50) DEFAULT UPPER(TRIM(IFNULL(p_Operacion, '')));
  DECLARE v_Caja INT;
  SET p_Ingreso = IFNULL(p_Ingreso, 0), p_Egreso = IFNULL(p_Egreso, 0);
  body: BEGIN
    IF v_Op IN ('UPD', 'ANULAR') THEN
      SET v_Caja = (SELECT IDTransaccionCaja FROM MovimientoCaja WHERE IDEntidad = p_IDEntidad AND IDTransaccion = p_IDTransaccion);
      IF v_Caja IS NULL THEN SET v_Mensaje = 'El registro no existe!'; LEAVE body; END IF;
      IF EXISTS (SELECT 1 FROM MovimientoCaja WHERE IDTransaccion = p_IDTransaccion AND Anulado = 1) THEN
        SET v_Mensaje = 'El movimiento ya esta anulado!'; LEAVE body;
      END IF;
    ELSEIF v_Op = 'INS' THEN
      SET v_Caja = p_IDTransaccionCaja;
    ELSE
      SET v_Mensaje = 'Operacion no valida!'; LEAVE body;
    END IF;
    IF NOT EXISTS (SELECT 1 FROM Caja WHERE IDEntidad = p_IDEntidad AND IDTransaccion = v_Caja AND Cerrado = 0) THEN
      SET v_Mensaje = 'La caja no esta abierta!'; LEAVE body;
    END IF;
    IF v_Op = 'ANULAR' THEN
      UPDATE MovimientoCaja SET Anulado = 1, FechaAnulado = NOW(), IDUsuarioAnulado = p_IDUsuario WHERE IDTransaccion = p_IDTransaccion;
      SET v_Procesado = 1, v_Mensaje = 'Movimiento anulado'; LEAVE body;
    END IF;
    IF p_Ingreso + p_Egreso <> 1 THEN SET v_Mensaje = 'Indique si es un ingreso o un egreso!'; LEAVE body; END IF;
    IF IFNULL(p_Total, 0) <= 0 THEN SET v_Mensaje = 'El importe debe ser mayor a cero!'; LEAVE body; END IF;
    SET p_IDTipoComprobante = IFNULL(NULLIF(p_IDTipoComprobante, 0), (SELECT MIN(ID) FROM TipoComprobante
        WHERE IDEntidad = p_IDEntidad AND Codigo = IF(p_Ingreso = 1, 'ING', 'EGR')));
    IF v_Op = 'INS' THEN
      IF IFNULL(p_Numero, 0) <= 0 OR EXISTS (SELECT 1 FROM MovimientoCaja WHERE IDEntidad = p_IDEntidad
                                              AND IDTerminal = p_IDTerminal AND Numero = p_Numero) THEN
        SET p_Numero = (SELECT IFNULL(MAX(Numero), 0) + 1 FROM MovimientoCaja WHERE IDEntidad = p_IDEntidad AND IDTerminal = p_IDTerminal);
      END IF;
      INSERT INTO Transaccion (IDEntidad, IDOperacion, IDUsuario, IDSucursal, IDDeposito, IDTerminal)
      VALUES (p_IDEntidad, p_IDOperacion, p_IDUsuario, p_IDSucursal, p_IDDeposito, p_IDTerminal);
      SET p_IDTransaccion = LAST_INSERT_ID();
      INSERT INTO MovimientoCaja (IDTransaccion, IDEntidad, Numero, IDTransaccionCaja, IDSucursal, IDTerminal, Fecha,
                                  IDTipoComprobante, NroComprobante, Ingreso, Egreso, EntregadoRecibido, Observacion, Total)
      VALUES (p_IDTransaccion, p_IDEntidad, p_Numero, v_Caja, p_IDSucursal, p_IDTerminal, IFNULL(p_Fecha, NOW()),
              p_IDTipoComprobante, IFNULL(p_Comprobante, ''), p_Ingreso, p_Egreso, IFNULL(p_EntregadoRecibido, ''),
              IFNULL(p_Observacion, ''), p_Total);
    ELSE
      UPDATE MovimientoCaja SET Fecha = IFNULL(p_Fecha, Fecha), IDTipoComprobante = p_IDTipoComprobante,
             NroComprobante = IFNULL(p_Comprobante, NroComprobante), Ingreso = p_Ingreso, Egreso = p_Egreso,
             EntregadoRecibido = IFNULL(p_EntregadoRecibido, EntregadoRecibido), Observacion = IFNULL(p_Observacion, Observacion),
             Total = p_Total
       WHERE IDTransaccion = p_IDTransaccion;
    END IF;
    SET v_Procesado = 1, v_Mensaje = 'Registro guardado';
  END body;
  SELECT v_Procesado AS Procesado, v_Mensaje AS Mensaje, p_IDTransaccion AS IDTransaccion;
END $$

DELIMITER ;
