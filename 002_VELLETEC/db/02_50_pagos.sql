-- Supplier credit notes and payment orders (conventions in 01_00_convenciones.sql).
-- Credit note: SpNotaCreditoProveedor writes the header, the screen inserts DetalleNotaCreditoProveedor
-- and NotaCreditoProveedorCompra (the purchase it credits) itself, SpNotaCreditoProveedorProcesar
-- applies it: a return (Devolucion) takes the goods out of stock, and every note lowers the balance
-- (Saldo) of the purchases it names. Payment order: SpOrdenPago writes the header, its lines are
-- DetalleOrdenPago rows (IDTransaccionCompra, Importe), SpOrdenPagoProcesar settles those purchases.
-- Annulling (DEL) either document undoes what processing did.

CREATE TABLE NotaCreditoProveedor (
  IDTransaccion INT NOT NULL PRIMARY KEY,
  IDEntidad INT NOT NULL,
  Numero INT NOT NULL,
  IDSucursal INT NOT NULL,
  IDDeposito INT NULL,
  IDProveedor INT NOT NULL,
  IDTipoComprobante INT NULL,
  NroComprobante VARCHAR(50) NOT NULL DEFAULT '',
  Fecha DATETIME NOT NULL,
  Devolucion BIT(1) NOT NULL DEFAULT 0,
  Descuento BIT(1) NOT NULL DEFAULT 0,
  Observacion VARCHAR(500) NOT NULL DEFAULT '',
  Total DECIMAL(18,2) NOT NULL DEFAULT 0,
  TotalImpuesto DECIMAL(18,2) NOT NULL DEFAULT 0,
  TotalDiscriminado DECIMAL(18,2) NOT NULL DEFAULT 0,
  Procesado BIT(1) NOT NULL DEFAULT 0,
  Anulado BIT(1) NOT NULL DEFAULT 0,
  FechaEliminacion DATETIME NULL,
  IDUsuarioEliminacion INT NULL,
  KEY (IDEntidad, IDSucursal, Numero)
);

-- Columns as frmNotaCreditoProveedor inserts them (Caja arrives as the text 'False').
CREATE TABLE DetalleNotaCreditoProveedor (
  IDEntidad INT NOT NULL,
  IDTransaccion INT NOT NULL,
  IDProducto INT NOT NULL,
  ID INT NOT NULL,
  IDTransaccionCompra INT NULL,
  IDDeposito INT NULL,
  Observacion VARCHAR(200) NOT NULL DEFAULT '',
  IDImpuesto INT NOT NULL DEFAULT 1,
  Cantidad DECIMAL(18,3) NOT NULL DEFAULT 0,
  PrecioUnitario DECIMAL(18,2) NOT NULL DEFAULT 0,
  CostoUnitario DECIMAL(18,2) NOT NULL DEFAULT 0,
  DescuentoUnitario DECIMAL(18,2) NOT NULL DEFAULT 0,
  PorcentajeDescuento DECIMAL(18,4) NOT NULL DEFAULT 0,
  Total DECIMAL(18,2) NOT NULL DEFAULT 0,
  TotalImpuesto DECIMAL(18,2) NOT NULL DEFAULT 0,
  TotalCostoImpuesto DECIMAL(18,2) NOT NULL DEFAULT 0,
  TotalCosto DECIMAL(18,2) NOT NULL DEFAULT 0,
  TotalDiscriminado DECIMAL(18,2) NOT NULL DEFAULT 0,
  TotalCostoDiscriminado DECIMAL(18,2) NOT NULL DEFAULT 0,
  Caja VARCHAR(5) NOT NULL DEFAULT 'False',
  CantidadCaja DECIMAL(18,3) NOT NULL DEFAULT 0,
  PRIMARY KEY (IDTransaccion, ID)
);

-- The purchases (IDTransaccionEgreso) a credit note credits, with the amount (Importe).
CREATE TABLE NotaCreditoProveedorCompra (
  IDEntidad INT NOT NULL,
  IDTransaccionNotaCreditoProveedor INT NOT NULL,
  ID INT NOT NULL,
  IDTransaccionEgreso INT NOT NULL,
  Importe DECIMAL(18,2) NOT NULL DEFAULT 0,
  Cobrado DECIMAL(18,2) NOT NULL DEFAULT 0,
  Descontado DECIMAL(18,2) NOT NULL DEFAULT 0,   -- what processing took off the purchase's balance
  Saldo DECIMAL(18,2) NOT NULL DEFAULT 0,
  PRIMARY KEY (IDTransaccionNotaCreditoProveedor, ID)
);

CREATE TABLE OrdenPago (
  IDTransaccion INT NOT NULL PRIMARY KEY,
  IDEntidad INT NOT NULL,
  Numero INT NOT NULL,
  IDSucursal INT NOT NULL,
  IDTerminal INT NULL,
  IDProveedor INT NULL,
  Fecha DATETIME NOT NULL,
  Observacion VARCHAR(500) NOT NULL DEFAULT '',
  Total DECIMAL(18,2) NOT NULL DEFAULT 0,
  Procesado BIT(1) NOT NULL DEFAULT 0,
  Anulado BIT(1) NOT NULL DEFAULT 0,
  FechaEliminacion DATETIME NULL,
  IDUsuarioEliminacion INT NULL,
  KEY (IDEntidad, IDSucursal, Numero)
);

CREATE TABLE DetalleOrdenPago (
  IDEntidad INT NOT NULL,
  IDTransaccion INT NOT NULL,
  ID INT NOT NULL,
  IDTransaccionCompra INT NOT NULL,
  Importe DECIMAL(18,2) NOT NULL DEFAULT 0,
  Aplicado DECIMAL(18,2) NOT NULL DEFAULT 0,    -- what processing took off the purchase's balance
  PRIMARY KEY (IDTransaccion, ID)
);

CREATE VIEW VNotaCreditoProveedor AS
  SELECT N.IDEntidad, N.IDTransaccion, N.Numero, N.IDSucursal, IFNULL(S.Descripcion, '') AS Sucursal, N.IDDeposito,
         N.IDProveedor, IFNULL(P.RazonSocial, '') AS Proveedor, N.IDTipoComprobante, IFNULL(TC.Codigo, '') AS TipoComprobante,
         N.NroComprobante AS Comprobante, N.Fecha, DATE_FORMAT(N.Fecha, '%d/%m/%Y') AS Fec, N.Devolucion, N.Descuento,
         N.Observacion, N.Total, N.TotalImpuesto, N.TotalDiscriminado, N.Procesado, N.Anulado,
         IFNULL((SELECT C.NroComprobante FROM NotaCreditoProveedorCompra X JOIN Compra C ON C.IDTransaccion = X.IDTransaccionEgreso
                 WHERE X.IDTransaccionNotaCreditoProveedor = N.IDTransaccion ORDER BY X.ID LIMIT 1), '') AS NroComprobanteCompra,
         T.IDUsuario, T.IDTerminal, T.Fecha AS FechaTransaccion, IFNULL(U.Usuario, '') AS Usuario,
         N.FechaEliminacion, IFNULL(UE.Usuario, '') AS UsuarioEliminacion
  FROM NotaCreditoProveedor N
  JOIN Transaccion T ON T.IDTransaccion = N.IDTransaccion
  LEFT JOIN Sucursal S ON S.IDEntidad = N.IDEntidad AND S.ID = N.IDSucursal
  LEFT JOIN Proveedor P ON P.IDEntidad = N.IDEntidad AND P.ID = N.IDProveedor
  LEFT JOIN TipoComprobante TC ON TC.IDEntidad = N.IDEntidad AND TC.ID = N.IDTipoComprobante
  LEFT JOIN Usuario U ON U.IDEntidad = N.IDEntidad AND U.ID = T.IDUsuario
  LEFT JOIN Usuario UE ON UE.IDEntidad = N.IDEntidad AND UE.ID = N.IDUsuarioEliminacion;

CREATE VIEW VDetalleNotaCreditoProveedor AS
  SELECT D.IDEntidad, D.IDTransaccion, D.ID, D.IDProducto, P.CodigoBarra, P.Referencia,
         IF(D.Observacion = '', P.Descripcion, D.Observacion) AS Descripcion, IFNULL(C.NroComprobante, '') AS NroComprobante,
         D.IDTransaccionCompra, D.IDDeposito, D.IDImpuesto, IFNULL(I.Descripcion, '') AS Impuesto, D.Cantidad, D.PrecioUnitario,
         D.CostoUnitario, D.DescuentoUnitario,
         D.PorcentajeDescuento, D.Total, D.TotalImpuesto, D.TotalDiscriminado, ROUND(D.DescuentoUnitario * D.Cantidad, 2) AS TotalDescuento,
         D.TotalCosto, D.TotalCostoImpuesto, D.TotalCostoDiscriminado
  FROM DetalleNotaCreditoProveedor D
  JOIN Producto P ON P.IDEntidad = D.IDEntidad AND P.ID = D.IDProducto
  LEFT JOIN Impuesto I ON I.IDEntidad = D.IDEntidad AND I.ID = D.IDImpuesto
  LEFT JOIN Compra C ON C.IDTransaccion = D.IDTransaccionCompra;

CREATE VIEW VOrdenPago AS
  SELECT O.IDEntidad, O.IDTransaccion, O.Numero, O.IDSucursal, O.IDTerminal, O.IDProveedor, IFNULL(P.RazonSocial, '') AS Proveedor,
         O.Fecha, DATE_FORMAT(O.Fecha, '%d/%m/%Y') AS Fec, O.Observacion, O.Total, O.Procesado, O.Anulado,
         IF(O.Anulado = 1, 'ANULADO', IF(O.Procesado = 1, 'PROCESADO', 'PENDIENTE')) AS Estado,
         T.IDUsuario, T.Fecha AS FechaTransaccion, IFNULL(U.Usuario, '') AS Usuario,
         O.FechaEliminacion, IFNULL(UE.Usuario, '') AS UsuarioEliminacion
  FROM OrdenPago O
  JOIN Transaccion T ON T.IDTransaccion = O.IDTransaccion
  LEFT JOIN Proveedor P ON P.IDEntidad = O.IDEntidad AND P.ID = O.IDProveedor
  LEFT JOIN Usuario U ON U.IDEntidad = O.IDEntidad AND U.ID = T.IDUsuario
  LEFT JOIN Usuario UE ON UE.IDEntidad = O.IDEntidad AND UE.ID = O.IDUsuarioEliminacion;

CREATE VIEW VDetalleOrdenPago AS
  SELECT D.IDEntidad, D.IDTransaccion, D.ID, D.IDTransaccionCompra, C.Numero AS `Ope.`,
         CONCAT(C.TipoComprobante, ' ', C.Comprobante) AS Comprobante, C.Fecha, C.Condicion, C.`Fec. Venc.`,
         C.Total, C.Saldo, D.Importe, D.Aplicado, C.IDProveedor, C.Proveedor
  FROM DetalleOrdenPago D
  JOIN VCompra C ON C.IDTransaccion = D.IDTransaccionCompra;

DELIMITER $$

-- frmNotaCreditoProveedor: header INS (returns IDTransaccion), DEL (annul).
CREATE PROCEDURE SpNotaCreditoProveedor(p_IDEntidad INT, p_IDTransaccion INT, p_Numero INT, p_Fecha DATETIME,
  p_Devolucion TINYINT, p_Descuento TINYINT, p_IDTipoComprobante INT, p_NroComprobante VARCHAR(50), p_Observacion VARCHAR(500),
  p_Total DECIMAL(18,2), p_TotalImpuesto DECIMAL(18,2), p_TotalDiscriminado DECIMAL(18,2), p_IDProveedor INT,
  p_IDSucursalOperacion INT, p_IDDepositoOperacion INT, p_Operacion VARCHAR(50), p_IDOperacion INT, p_IDUsuario INT,
  p_IDSucursal INT, p_IDDeposito INT, p_IDTerminal INT, p_Mensaje VARCHAR(200), p_Procesado VARCHAR(5),
  p_IDTransaccionSalida VARCHAR(50))
BEGIN
  DECLARE v_Procesado BIT(1) DEFAULT 0;
  DECLARE v_Mensaje VARCHAR(200) DEFAULT '';
  DECLARE v_ID INT DEFAULT p_IDTransaccion;
  DECLARE v_Op VARCHAR(50) DEFAULT UPPER(TRIM(IFNULL(p_Operacion, '')));
  DECLARE v_Sucursal INT DEFAULT IFNULL(p_IDSucursalOperacion, p_IDSucursal);
  DECLARE v_Numero INT;
  IF v_Op = 'INS' THEN
    IF NOT EXISTS (SELECT 1 FROM Proveedor WHERE IDEntidad = p_IDEntidad AND ID = p_IDProveedor) THEN
      SET v_Mensaje = 'Seleccione un proveedor!';
    ELSEIF v_Sucursal IS NULL THEN
      SET v_Mensaje = 'Seleccione la sucursal!';
    ELSEIF IFNULL(p_Devolucion, 0) = 1 AND NOT EXISTS (SELECT 1 FROM Deposito WHERE IDEntidad = p_IDEntidad AND ID = p_IDDepositoOperacion) THEN
      SET v_Mensaje = 'Seleccione el deposito!';
    ELSEIF NULLIF(TRIM(p_NroComprobante), '') IS NULL THEN
      SET v_Mensaje = 'Introduzca el numero de comprobante!';
    ELSE
      SELECT IFNULL(MAX(Numero), 0) + 1 INTO v_Numero FROM NotaCreditoProveedor WHERE IDEntidad = p_IDEntidad AND IDSucursal = v_Sucursal;
      IF p_Numero IS NOT NULL AND NOT EXISTS (SELECT 1 FROM NotaCreditoProveedor WHERE IDEntidad = p_IDEntidad
         AND IDSucursal = v_Sucursal AND Numero = p_Numero) THEN SET v_Numero = p_Numero; END IF;
      INSERT INTO Transaccion (IDEntidad, IDOperacion, IDUsuario, IDSucursal, IDDeposito, IDTerminal)
      VALUES (p_IDEntidad, p_IDOperacion, p_IDUsuario, p_IDSucursal, p_IDDeposito, p_IDTerminal);
      SET v_ID = LAST_INSERT_ID();
      INSERT INTO NotaCreditoProveedor (IDTransaccion, IDEntidad, Numero, IDSucursal, IDDeposito, IDProveedor, IDTipoComprobante,
        NroComprobante, Fecha, Devolucion, Descuento, Observacion, Total, TotalImpuesto, TotalDiscriminado)
      VALUES (v_ID, p_IDEntidad, v_Numero, v_Sucursal, p_IDDepositoOperacion, p_IDProveedor, p_IDTipoComprobante,
        TRIM(p_NroComprobante), IFNULL(p_Fecha, NOW()), IFNULL(p_Devolucion, 0), IFNULL(p_Descuento, 0), IFNULL(p_Observacion, ''),
        IFNULL(p_Total, 0), IFNULL(p_TotalImpuesto, 0), IFNULL(p_TotalDiscriminado, 0));
      SET v_Procesado = 1, v_Mensaje = 'Registro guardado';
    END IF;
  ELSEIF NOT EXISTS (SELECT 1 FROM NotaCreditoProveedor WHERE IDEntidad = p_IDEntidad AND IDTransaccion = p_IDTransaccion AND Anulado = 0) THEN
    SET v_Mensaje = 'El registro no existe o esta anulado!';
  ELSEIF v_Op = 'UPD' THEN
    UPDATE NotaCreditoProveedor SET Observacion = IFNULL(p_Observacion, Observacion) WHERE IDTransaccion = p_IDTransaccion;
    SET v_Procesado = 1, v_Mensaje = 'Registro guardado';
  ELSEIF v_Op IN ('DEL', 'ANULAR') THEN
    CALL SpExistenciaRevertir(p_IDEntidad, p_IDTransaccion);
    UPDATE Compra C JOIN (SELECT IDTransaccionEgreso, SUM(Descontado) AS A FROM NotaCreditoProveedorCompra
                          WHERE IDTransaccionNotaCreditoProveedor = p_IDTransaccion GROUP BY IDTransaccionEgreso) X
      ON X.IDTransaccionEgreso = C.IDTransaccion
    SET C.Saldo = C.Saldo + X.A;
    UPDATE NotaCreditoProveedorCompra SET Descontado = 0 WHERE IDTransaccionNotaCreditoProveedor = p_IDTransaccion;
    UPDATE NotaCreditoProveedor SET Anulado = 1, FechaEliminacion = NOW(), IDUsuarioEliminacion = p_IDUsuario
    WHERE IDTransaccion = p_IDTransaccion;
    SET v_Procesado = 1, v_Mensaje = 'Registro anulado';
  ELSE
    SET v_Mensaje = 'Operacion no valida!';
  END IF;
  SELECT v_Procesado AS Procesado, v_Mensaje AS Mensaje, v_ID AS IDTransaccion;
END $$

-- frmNotaCreditoProveedor: apply the saved note (goods out for a return, purchase balances down).
CREATE PROCEDURE SpNotaCreditoProveedorProcesar(p_IDEntidad INT, p_IDTransaccion INT, p_Operacion VARCHAR(50),
  p_Mensaje VARCHAR(200), p_Procesado VARCHAR(5))
BEGIN
  DECLARE v_Procesado BIT(1) DEFAULT 0;
  DECLARE v_Mensaje VARCHAR(200) DEFAULT '';
  DECLARE v_Devolucion INT DEFAULT 0;
  DECLARE v_Fecha DATETIME;
  DECLARE v_Comprobante VARCHAR(50);
  DECLARE v_IDDeposito INT;
  DECLARE v_IDProducto INT;
  DECLARE v_Cantidad DECIMAL(18,3);
  DECLARE v_Costo DECIMAL(18,2);
  DECLARE v_Fin INT DEFAULT 0;
  DECLARE c CURSOR FOR SELECT IFNULL(D.IDDeposito, N.IDDeposito), D.IDProducto, D.Cantidad, D.PrecioUnitario
    FROM DetalleNotaCreditoProveedor D JOIN NotaCreditoProveedor N ON N.IDTransaccion = D.IDTransaccion
    WHERE D.IDTransaccion = p_IDTransaccion;
  DECLARE CONTINUE HANDLER FOR NOT FOUND SET v_Fin = 1;
  IF UPPER(TRIM(IFNULL(p_Operacion, 'INS'))) <> 'INS' THEN
    SET v_Mensaje = 'Operacion no valida!';
  ELSEIF NOT EXISTS (SELECT 1 FROM NotaCreditoProveedor WHERE IDEntidad = p_IDEntidad AND IDTransaccion = p_IDTransaccion
                     AND Anulado = 0 AND Procesado = 0) THEN
    SET v_Mensaje = 'La nota de credito no existe, esta anulada o ya fue procesada!';
  ELSE
    SELECT Devolucion, Fecha, NroComprobante INTO v_Devolucion, v_Fecha, v_Comprobante
    FROM NotaCreditoProveedor WHERE IDTransaccion = p_IDTransaccion;
    IF v_Devolucion = 1 THEN
      SET v_Fin = 0;
      OPEN c;
      lee: LOOP
        FETCH c INTO v_IDDeposito, v_IDProducto, v_Cantidad, v_Costo;
        IF v_Fin = 1 THEN LEAVE lee; END IF;
        CALL SpExistenciaMover(p_IDEntidad, p_IDTransaccion, v_IDDeposito, v_IDProducto, -v_Cantidad, 'DEVOLUCION PROVEEDOR',
          v_Comprobante, v_Costo, NULL, v_Fecha);
      END LOOP;
      CLOSE c;
    END IF;
    IF EXISTS (SELECT 1 FROM DetalleNotaCreditoProveedor WHERE IDTransaccion = p_IDTransaccion) THEN
      UPDATE NotaCreditoProveedor N
      JOIN (SELECT SUM(Total) AS T, SUM(TotalImpuesto) AS I, SUM(TotalDiscriminado) AS D FROM DetalleNotaCreditoProveedor
            WHERE IDTransaccion = p_IDTransaccion) X
      SET N.Total = X.T, N.TotalImpuesto = X.I, N.TotalDiscriminado = X.D
      WHERE N.IDTransaccion = p_IDTransaccion;
    END IF;
    UPDATE NotaCreditoProveedorCompra X JOIN Compra C ON C.IDTransaccion = X.IDTransaccionEgreso
    SET X.Descontado = LEAST(X.Importe, GREATEST(C.Saldo, 0))
    WHERE X.IDTransaccionNotaCreditoProveedor = p_IDTransaccion AND C.Eliminado = 0;
    UPDATE Compra C JOIN (SELECT IDTransaccionEgreso, SUM(Descontado) AS A FROM NotaCreditoProveedorCompra
                          WHERE IDTransaccionNotaCreditoProveedor = p_IDTransaccion GROUP BY IDTransaccionEgreso) X
      ON X.IDTransaccionEgreso = C.IDTransaccion
    SET C.Saldo = C.Saldo - X.A;
    UPDATE NotaCreditoProveedor SET Procesado = 1 WHERE IDTransaccion = p_IDTransaccion;
    SET v_Procesado = 1, v_Mensaje = 'Registro procesado';
  END IF;
  SELECT v_Procesado AS Procesado, v_Mensaje AS Mensaje;
END $$

-- frmOrdenPago: header INS (returns IDTransaccion; lines are DetalleOrdenPago rows), DEL (annul: balances back).
CREATE PROCEDURE SpOrdenPago(p_IDEntidad INT, p_IDTransaccion INT, p_Numero INT, p_Fecha DATETIME, p_Operacion VARCHAR(50),
  p_IDOperacion INT, p_IDUsuario INT, p_IDSucursal INT, p_IDDeposito INT, p_IDTerminal INT, p_Mensaje VARCHAR(200),
  p_Procesado VARCHAR(5), p_IDTransaccionSalida VARCHAR(50), p_IDProveedor INT, p_Observacion VARCHAR(500))
BEGIN
  DECLARE v_Procesado BIT(1) DEFAULT 0;
  DECLARE v_Mensaje VARCHAR(200) DEFAULT '';
  DECLARE v_ID INT DEFAULT p_IDTransaccion;
  DECLARE v_Op VARCHAR(50) DEFAULT UPPER(TRIM(IFNULL(p_Operacion, '')));
  DECLARE v_Numero INT;
  IF v_Op = 'INS' THEN
    IF p_IDSucursal IS NULL THEN
      SET v_Mensaje = 'Seleccione la sucursal!';
    ELSE
      SELECT IFNULL(MAX(Numero), 0) + 1 INTO v_Numero FROM OrdenPago
      WHERE IDEntidad = p_IDEntidad AND IDSucursal = p_IDSucursal AND IDTerminal <=> p_IDTerminal;
      IF p_Numero IS NOT NULL AND NOT EXISTS (SELECT 1 FROM OrdenPago WHERE IDEntidad = p_IDEntidad AND IDSucursal = p_IDSucursal
         AND IDTerminal <=> p_IDTerminal AND Numero = p_Numero) THEN SET v_Numero = p_Numero; END IF;
      INSERT INTO Transaccion (IDEntidad, IDOperacion, IDUsuario, IDSucursal, IDDeposito, IDTerminal)
      VALUES (p_IDEntidad, p_IDOperacion, p_IDUsuario, p_IDSucursal, p_IDDeposito, p_IDTerminal);
      SET v_ID = LAST_INSERT_ID();
      INSERT INTO OrdenPago (IDTransaccion, IDEntidad, Numero, IDSucursal, IDTerminal, IDProveedor, Fecha, Observacion)
      VALUES (v_ID, p_IDEntidad, v_Numero, p_IDSucursal, p_IDTerminal, p_IDProveedor, IFNULL(p_Fecha, NOW()), IFNULL(p_Observacion, ''));
      SET v_Procesado = 1, v_Mensaje = 'Registro guardado';
    END IF;
  ELSEIF NOT EXISTS (SELECT 1 FROM OrdenPago WHERE IDEntidad = p_IDEntidad AND IDTransaccion = p_IDTransaccion AND Anulado = 0) THEN
    SET v_Mensaje = 'El registro no existe o esta anulado!';
  ELSEIF v_Op IN ('DEL', 'ANULAR') THEN
    UPDATE Compra C JOIN (SELECT IDTransaccionCompra, SUM(Aplicado) AS A FROM DetalleOrdenPago
                          WHERE IDTransaccion = p_IDTransaccion GROUP BY IDTransaccionCompra) X
      ON X.IDTransaccionCompra = C.IDTransaccion
    SET C.Saldo = C.Saldo + X.A;
    UPDATE DetalleOrdenPago SET Aplicado = 0 WHERE IDTransaccion = p_IDTransaccion;
    UPDATE OrdenPago SET Anulado = 1, FechaEliminacion = NOW(), IDUsuarioEliminacion = p_IDUsuario WHERE IDTransaccion = p_IDTransaccion;
    SET v_Procesado = 1, v_Mensaje = 'Registro anulado';
  ELSE
    SET v_Mensaje = 'Operacion no valida!';
  END IF;
  SELECT v_Procesado AS Procesado, v_Mensaje AS Mensaje, v_ID AS IDTransaccion;
END $$

-- frmOrdenPago: settle the purchases of the order's lines (balance down by each line's amount).
CREATE PROCEDURE SpOrdenPagoProcesar(p_IDEntidad INT, p_IDTransaccion INT, p_Operacion VARCHAR(50), p_Mensaje VARCHAR(200),
  p_Procesado VARCHAR(5))
BEGIN
  DECLARE v_Procesado BIT(1) DEFAULT 0;
  DECLARE v_Mensaje VARCHAR(200) DEFAULT '';
  IF UPPER(TRIM(IFNULL(p_Operacion, 'INS'))) <> 'INS' THEN
    SET v_Mensaje = 'Operacion no valida!';
  ELSEIF NOT EXISTS (SELECT 1 FROM OrdenPago WHERE IDEntidad = p_IDEntidad AND IDTransaccion = p_IDTransaccion
                     AND Anulado = 0 AND Procesado = 0) THEN
    SET v_Mensaje = 'La orden de pago no existe, esta anulada o ya fue procesada!';
  ELSEIF NOT EXISTS (SELECT 1 FROM DetalleOrdenPago WHERE IDTransaccion = p_IDTransaccion) THEN
    SET v_Mensaje = 'La orden de pago no tiene comprobantes!';
  ELSE
    UPDATE DetalleOrdenPago D JOIN Compra C ON C.IDTransaccion = D.IDTransaccionCompra
    SET D.Aplicado = LEAST(D.Importe, GREATEST(C.Saldo, 0))
    WHERE D.IDTransaccion = p_IDTransaccion AND C.Eliminado = 0;
    UPDATE Compra C JOIN (SELECT IDTransaccionCompra, SUM(Aplicado) AS A FROM DetalleOrdenPago
                          WHERE IDTransaccion = p_IDTransaccion GROUP BY IDTransaccionCompra) X
      ON X.IDTransaccionCompra = C.IDTransaccion
    SET C.Saldo = C.Saldo - X.A;
    UPDATE OrdenPago O
    SET O.Total = (SELECT SUM(Importe) FROM DetalleOrdenPago WHERE IDTransaccion = p_IDTransaccion),
        O.IDProveedor = IFNULL(O.IDProveedor, (SELECT MIN(C.IDProveedor) FROM DetalleOrdenPago D JOIN Compra C
                                               ON C.IDTransaccion = D.IDTransaccionCompra WHERE D.IDTransaccion = p_IDTransaccion)),
        O.Procesado = 1
    WHERE O.IDTransaccion = p_IDTransaccion;
    SET v_Procesado = 1, v_Mensaje = 'Registro procesado';
  END IF;
  SELECT v_Procesado AS Procesado, v_Mensaje AS Mensaje;
END $$

DELIMITER ;
