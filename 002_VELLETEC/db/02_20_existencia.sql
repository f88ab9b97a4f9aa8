-- Stock per depot, the stock ledger, stock movements, inventory counts and the stock
-- control fed by the product import (conventions in 01_00_convenciones.sql).
--
-- STOCK RULE for every file: stock changes only through SpExistenciaMover (one row of the ledger
-- MovimientoExistencia plus the running ExistenciaDeposito), with Cantidad > 0 in, < 0 out, the
-- document's IDTransaccion and an Operacion label ('COMPRA', 'VENTA', 'MOVIMIENTO', 'INVENTARIO',
-- 'NOTA CREDITO', 'DEVOLUCION PROVEEDOR' ...). SpExistenciaRevertir undoes a whole document
-- (annulment). Sales (03_*) call: CALL SpExistenciaMover(IDEntidad, IDTransaccion, IDDeposito,
-- IDProducto, -Cantidad, 'VENTA', Comprobante, CostoUnitario, PrecioUnitario, Fecha).

CREATE TABLE ExistenciaDeposito (
  IDEntidad INT NOT NULL,
  IDDeposito INT NOT NULL,
  IDProducto INT NOT NULL,
  Existencia DECIMAL(18,3) NOT NULL DEFAULT 0,
  PRIMARY KEY (IDEntidad, IDDeposito, IDProducto),
  KEY (IDEntidad, IDProducto)
);

-- The stock ledger: one row per product and document that moved it.
CREATE TABLE MovimientoExistencia (
  ID INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  IDEntidad INT NOT NULL,
  IDTransaccion INT NULL,
  IDDeposito INT NOT NULL,
  IDProducto INT NOT NULL,
  Fecha DATETIME NOT NULL DEFAULT CURRENT_TIMESTAMP,
  Operacion VARCHAR(50) NOT NULL DEFAULT '',
  Comprobante VARCHAR(50) NOT NULL DEFAULT '',
  Entrada DECIMAL(18,3) NOT NULL DEFAULT 0,
  Salida DECIMAL(18,3) NOT NULL DEFAULT 0,
  CostoUnitario DECIMAL(18,2) NOT NULL DEFAULT 0,
  PrecioUnitario DECIMAL(18,2) NOT NULL DEFAULT 0,
  KEY (IDEntidad, IDProducto, Fecha),
  KEY (IDTransaccion)
);

CREATE TABLE Movimiento (
  IDTransaccion INT NOT NULL PRIMARY KEY,
  IDEntidad INT NOT NULL,
  Numero INT NOT NULL,
  IDSucursal INT NOT NULL,
  Fecha DATETIME NOT NULL,
  IDTipoOperacion INT NOT NULL,
  IDTipoComprobante INT NULL,
  NroComprobante VARCHAR(50) NOT NULL DEFAULT '',
  IDDepositoSalida INT NULL,
  IDDepositoEntrada INT NULL,
  Observacion VARCHAR(500) NOT NULL DEFAULT '',
  Total DECIMAL(18,2) NOT NULL DEFAULT 0,
  Anulado BIT(1) NOT NULL DEFAULT 0,
  FechaAnulacion DATETIME NULL,
  IDUsuarioAnulacion INT NULL,
  KEY (IDEntidad, IDSucursal, Numero)
);

CREATE TABLE DetalleMovimiento (
  IDEntidad INT NOT NULL,
  IDTransaccion INT NOT NULL,
  ID INT NOT NULL,
  IDProducto INT NOT NULL,
  IDImpuesto INT NOT NULL DEFAULT 1,
  Cantidad DECIMAL(18,3) NOT NULL DEFAULT 0,
  PrecioUnitario DECIMAL(18,2) NOT NULL DEFAULT 0,
  Total DECIMAL(18,2) NOT NULL DEFAULT 0,
  TotalImpuesto DECIMAL(18,2) NOT NULL DEFAULT 0,
  TotalDiscriminado DECIMAL(18,2) NOT NULL DEFAULT 0,
  PRIMARY KEY (IDTransaccion, ID)
);

-- Inventory counts: frmInventario (lines adjust stock when saved) and the stock control opened
-- by frmImportarProductoControlInventario (ControlInventario = 1: the import fills its lines,
-- SpControlInventarioAjuste applies them and sets Ajustado).
CREATE TABLE Inventario (
  IDTransaccion INT NOT NULL PRIMARY KEY,
  IDEntidad INT NOT NULL,
  Numero INT NOT NULL,
  Fecha DATETIME NOT NULL,
  IDDeposito INT NOT NULL,
  Observacion VARCHAR(500) NOT NULL DEFAULT '',
  ControlInventario BIT(1) NOT NULL DEFAULT 0,
  InventarioDiferencia BIT(1) NOT NULL DEFAULT 0,   -- imported quantities are added to the stock
  Ajustado BIT(1) NOT NULL DEFAULT 0,
  FechaAjuste DATETIME NULL,
  Anulado BIT(1) NOT NULL DEFAULT 0,
  FechaAnulacion DATETIME NULL,
  IDUsuarioAnulacion INT NULL,
  KEY (IDEntidad, Numero)
);

CREATE TABLE DetalleInventario (
  IDEntidad INT NOT NULL,
  IDTransaccion INT NOT NULL,
  IDProducto INT NOT NULL,
  Sistema DECIMAL(18,3) NOT NULL DEFAULT 0,     -- stock before the count
  Conteo DECIMAL(18,3) NOT NULL DEFAULT 0,      -- stock counted (= stock after the adjustment)
  CostoUnitario DECIMAL(18,2) NOT NULL DEFAULT 0,
  PRIMARY KEY (IDTransaccion, IDProducto)
);

CREATE VIEW VExistenciaDeposito AS
  SELECT E.IDEntidad, E.IDDeposito, D.Deposito, D.IDSucursal, D.Sucursal, D.`Suc-Dep`, E.IDProducto,
         P.Descripcion AS Producto, P.Referencia, P.CodigoBarra, P.IDTipoProducto, P.IDLinea, P.IDSubLinea,
         P.TipoProducto, P.TipoProducto AS Clasificacion1, P.Linea AS Clasificacion2, P.SubLinea AS Clasificacion3,
         E.Existencia, P.CostoPromedio, P.UltimoCosto, P.Precio AS PrecioVenta,
         ROUND(E.Existencia * P.CostoPromedio, 2) AS TotalValorizadoCostoPromedio,
         ROUND(E.Existencia * P.Precio, 2) AS TotalValorizadoVenta
  FROM ExistenciaDeposito E
  JOIN VProducto P ON P.IDEntidad = E.IDEntidad AND P.ID = E.IDProducto
  JOIN VDeposito D ON D.IDEntidad = E.IDEntidad AND D.ID = E.IDDeposito;

-- Price history chart (frmHistoricoProductoPrecio): purchases and sales of the ledger.
CREATE VIEW VHistoricoProducto AS
  SELECT M.IDEntidad, M.IDProducto, M.Fecha, M.Operacion AS OPERACION, M.Entrada + M.Salida AS Cantidad,
         M.CostoUnitario AS `Costo Uni.`, M.PrecioUnitario AS `Precio Uni.`, M.ID AS Indice, M.Comprobante
  FROM MovimientoExistencia M WHERE M.Operacion IN ('COMPRA', 'VENTA');

CREATE VIEW VMovimiento AS
  SELECT M.IDEntidad, M.IDTransaccion, M.Numero, M.IDSucursal, S.Codigo AS CodigoSucursalOperacion,
         S.Descripcion AS Sucursal, M.Fecha, M.IDTipoOperacion, IFNULL(O.Descripcion, '') AS Operacion,
         M.IDTipoComprobante, IFNULL(TC.Codigo, '') AS TipoComprobante, M.NroComprobante AS Comprobante,
         M.IDDepositoSalida, IFNULL(DS.`Suc-Dep`, '') AS DepositoSalida,
         M.IDDepositoEntrada, IFNULL(DE.`Suc-Dep`, '') AS DepositoEntrada,
         M.Observacion, M.Total, M.Anulado, IF(M.Anulado = 1, 'ANULADO', 'ACTIVO') AS Estado,
         IFNULL(U.Usuario, '') AS Usuario, T.IDUsuario, T.IDTerminal, T.Fecha AS FechaTransaccion,
         IFNULL(UA.Usuario, '') AS UsuarioAnulacion, M.FechaAnulacion
  FROM Movimiento M
  JOIN Transaccion T ON T.IDTransaccion = M.IDTransaccion
  LEFT JOIN Sucursal S ON S.IDEntidad = M.IDEntidad AND S.ID = M.IDSucursal
  LEFT JOIN TipoOperacion O ON O.IDEntidad = M.IDEntidad AND O.ID = M.IDTipoOperacion
  LEFT JOIN TipoComprobante TC ON TC.IDEntidad = M.IDEntidad AND TC.ID = M.IDTipoComprobante
  LEFT JOIN VDeposito DS ON DS.IDEntidad = M.IDEntidad AND DS.ID = M.IDDepositoSalida
  LEFT JOIN VDeposito DE ON DE.IDEntidad = M.IDEntidad AND DE.ID = M.IDDepositoEntrada
  LEFT JOIN Usuario U ON U.IDEntidad = M.IDEntidad AND U.ID = T.IDUsuario
  LEFT JOIN Usuario UA ON UA.IDEntidad = M.IDEntidad AND UA.ID = M.IDUsuarioAnulacion;

CREATE VIEW VDetalleMovimiento AS
  SELECT D.IDEntidad, D.IDTransaccion, D.ID, D.IDProducto, P.Referencia, P.Referencia AS Ref, P.CodigoBarra,
         P.Descripcion, P.Descripcion AS Producto, P.DescripcionTPV, D.IDImpuesto, D.Cantidad, D.PrecioUnitario,
         D.PrecioUnitario AS `Costo Uni.`, D.Total, D.TotalImpuesto, D.TotalDiscriminado,
         CAST(0 AS DECIMAL(18,2)) AS TotalDescuento, 0 AS Sugerido,
         CONCAT(M.Numero, ' - ', DATE_FORMAT(M.Fecha, '%d/%m/%Y'), ' - ', IFNULL(O.Descripcion, '')) AS Grupo,
         M.Fecha, M.Anulado, M.IDDepositoSalida, M.IDDepositoEntrada,
         DS.IDSucursal AS IDSucursalSalida, DE.IDSucursal AS IDSucursalEntrada
  FROM DetalleMovimiento D
  JOIN Movimiento M ON M.IDTransaccion = D.IDTransaccion
  JOIN Producto P ON P.IDEntidad = D.IDEntidad AND P.ID = D.IDProducto
  LEFT JOIN TipoOperacion O ON O.IDEntidad = M.IDEntidad AND O.ID = M.IDTipoOperacion
  LEFT JOIN Deposito DS ON DS.IDEntidad = M.IDEntidad AND DS.ID = M.IDDepositoSalida
  LEFT JOIN Deposito DE ON DE.IDEntidad = M.IDEntidad AND DE.ID = M.IDDepositoEntrada;

CREATE VIEW VInventario AS
  SELECT I.IDEntidad, I.IDTransaccion, I.Numero, I.Fecha, I.IDDeposito, I.IDDeposito AS IDDepositoSalida,
         IFNULL(D.`Suc-Dep`, '') AS Deposito, D.IDSucursal, I.Observacion, I.ControlInventario, I.InventarioDiferencia,
         I.Ajustado, I.FechaAjuste, I.Anulado, IF(I.Anulado = 1, 'ANULADO', IF(I.Ajustado = 1, 'AJUSTADO', 'PENDIENTE')) AS Estado,
         IFNULL(U.Usuario, '') AS Usuario, T.IDUsuario, T.IDTerminal, T.Fecha AS FechaTransaccion,
         IFNULL(UA.Usuario, '') AS UsuarioAnulacion, I.FechaAnulacion
  FROM Inventario I
  JOIN Transaccion T ON T.IDTransaccion = I.IDTransaccion
  LEFT JOIN VDeposito D ON D.IDEntidad = I.IDEntidad AND D.ID = I.IDDeposito
  LEFT JOIN Usuario U ON U.IDEntidad = I.IDEntidad AND U.ID = T.IDUsuario
  LEFT JOIN Usuario UA ON UA.IDEntidad = I.IDEntidad AND UA.ID = I.IDUsuarioAnulacion;

CREATE VIEW VDetalleInventario AS
  SELECT D.IDEntidad, D.IDTransaccion, D.IDProducto, P.Referencia, P.Descripcion AS Producto, P.CodigoBarra,
         D.Sistema, D.Conteo, D.Conteo - D.Sistema AS Diferencia, D.CostoUnitario,
         ROUND((D.Conteo - D.Sistema) * D.CostoUnitario, 2) AS Total
  FROM DetalleInventario D
  JOIN Producto P ON P.IDEntidad = D.IDEntidad AND P.ID = D.IDProducto;

DELIMITER $$

CREATE PROCEDURE SpExistenciaMover(p_IDEntidad INT, p_IDTransaccion INT, p_IDDeposito INT, p_IDProducto INT,
  p_Cantidad DECIMAL(18,3), p_Operacion VARCHAR(50), p_Comprobante VARCHAR(50), p_CostoUnitario DECIMAL(18,2),
  p_PrecioUnitario DECIMAL(18,2), p_Fecha DATETIME)
BEGIN
  IF IFNULL(p_Cantidad, 0) <> 0 AND p_IDDeposito IS NOT NULL THEN
    INSERT INTO ExistenciaDeposito (IDEntidad, IDDeposito, IDProducto, Existencia)
    VALUES (p_IDEntidad, p_IDDeposito, p_IDProducto, p_Cantidad)
    ON DUPLICATE KEY UPDATE Existencia = Existencia + p_Cantidad;
    INSERT INTO MovimientoExistencia (IDEntidad, IDTransaccion, IDDeposito, IDProducto, Fecha, Operacion, Comprobante,
      Entrada, Salida, CostoUnitario, PrecioUnitario)
    VALUES (p_IDEntidad, p_IDTransaccion, p_IDDeposito, p_IDProducto, IFNULL(p_Fecha, NOW()), IFNULL(p_Operacion, ''),
      IFNULL(p_Comprobante, ''), GREATEST(p_Cantidad, 0), GREATEST(-p_Cantidad, 0), IFNULL(p_CostoUnitario, 0),
      IFNULL(p_PrecioUnitario, 0));
  END IF;
END $$

CREATE PROCEDURE SpExistenciaRevertir(p_IDEntidad INT, p_IDTransaccion INT)
BEGIN
  UPDATE ExistenciaDeposito E
  JOIN (SELECT IDDeposito, IDProducto, SUM(Entrada - Salida) AS Cantidad FROM MovimientoExistencia
        WHERE IDEntidad = p_IDEntidad AND IDTransaccion = p_IDTransaccion GROUP BY IDDeposito, IDProducto) M
    ON E.IDEntidad = p_IDEntidad AND E.IDDeposito = M.IDDeposito AND E.IDProducto = M.IDProducto
  SET E.Existencia = E.Existencia - M.Cantidad;
  DELETE FROM MovimientoExistencia WHERE IDEntidad = p_IDEntidad AND IDTransaccion = p_IDTransaccion;
END $$

CREATE FUNCTION FExistenciaProducto(p_IDEntidad INT, p_IDProducto INT, p_IDDeposito INT) RETURNS DECIMAL(18,3)
  NOT DETERMINISTIC READS SQL DATA
  RETURN IFNULL((SELECT Existencia FROM ExistenciaDeposito WHERE IDEntidad = p_IDEntidad AND IDDeposito = p_IDDeposito
                 AND IDProducto = p_IDProducto), 0) $$

-- Stock as the ledger adds it up (same figure as FExistenciaProducto while every change goes through SpExistenciaMover).
CREATE FUNCTION FExistenciaProductoReal(p_IDEntidad INT, p_IDProducto INT, p_IDDeposito INT) RETURNS DECIMAL(18,3)
  NOT DETERMINISTIC READS SQL DATA
  RETURN IFNULL((SELECT SUM(Entrada - Salida) FROM MovimientoExistencia WHERE IDEntidad = p_IDEntidad
                 AND IDDeposito = p_IDDeposito AND IDProducto = p_IDProducto), 0) $$

-- The open stock control (not adjusted, not annulled), else 0.
CREATE FUNCTION FControlInventarioTransaccion(p_IDEntidad INT) RETURNS INT NOT DETERMINISTIC READS SQL DATA
  RETURN IFNULL((SELECT MAX(IDTransaccion) FROM Inventario WHERE IDEntidad = p_IDEntidad AND ControlInventario = 1
                 AND Ajustado = 0 AND Anulado = 0), 0) $$

-- frmMovimientoStock: header INS (returns IDTransaccion), UPD (texts), ANULAR (stock back).
CREATE PROCEDURE SpMovimientoTPV(p_IDEntidad INT, p_IDTransaccion INT, p_Numero INT, p_Fecha DATETIME,
  p_IDTipoOperacion INT, p_IDTipoComprobante INT, p_NroComprobante VARCHAR(50), p_IDDepositoSalida INT,
  p_IDDepositoEntrada INT, p_Observacion VARCHAR(500), p_Total DECIMAL(18,2), p_Anulado TINYINT,
  p_IDTransaccionStock INT, p_Operacion VARCHAR(50), p_IDOperacion INT, p_IDUsuario INT, p_IDSucursal INT,
  p_IDDeposito INT, p_IDTerminal INT)
proc: BEGIN
  DECLARE v_Procesado BIT(1) DEFAULT 0;
  DECLARE v_Mensaje VARCHAR(200) DEFAULT '';
  DECLARE v_ID INT DEFAULT p_IDTransaccion;
  DECLARE v_Op VARCHAR(50) DEFAULT UPPER(TRIM(IFNULL(p_Operacion, '')));
  DECLARE v_Entrada INT DEFAULT 0;
  DECLARE v_Salida INT DEFAULT 0;
  DECLARE v_Numero INT;

  IF v_Op = 'INS' THEN
    SELECT IFNULL(MAX(Entrada), 0), IFNULL(MAX(Salida), 0) INTO v_Entrada, v_Salida
    FROM TipoOperacion WHERE IDEntidad = p_IDEntidad AND ID = p_IDTipoOperacion;
    IF NOT EXISTS (SELECT 1 FROM TipoOperacion WHERE IDEntidad = p_IDEntidad AND ID = p_IDTipoOperacion) THEN
      SET v_Mensaje = 'Seleccione el tipo de operacion!';
    ELSEIF p_IDSucursal IS NULL THEN
      SET v_Mensaje = 'Seleccione la sucursal!';
    ELSEIF v_Entrada = 1 AND p_IDDepositoEntrada IS NULL THEN
      SET v_Mensaje = 'Seleccione el deposito de entrada!';
    ELSEIF v_Salida = 1 AND p_IDDepositoSalida IS NULL THEN
      SET v_Mensaje = 'Seleccione el deposito de salida!';
    ELSEIF p_IDDepositoEntrada IS NULL AND p_IDDepositoSalida IS NULL THEN
      SET v_Mensaje = 'Seleccione un deposito!';
    ELSEIF p_IDDepositoEntrada = p_IDDepositoSalida THEN
      SET v_Mensaje = 'El deposito de entrada y el de salida no pueden ser el mismo!';
    ELSE
      SELECT IFNULL(MAX(Numero), 0) + 1 INTO v_Numero FROM Movimiento WHERE IDEntidad = p_IDEntidad AND IDSucursal = p_IDSucursal;
      IF p_Numero IS NOT NULL AND NOT EXISTS (SELECT 1 FROM Movimiento WHERE IDEntidad = p_IDEntidad
         AND IDSucursal = p_IDSucursal AND Numero = p_Numero) THEN SET v_Numero = p_Numero; END IF;
      INSERT INTO Transaccion (IDEntidad, IDOperacion, IDUsuario, IDSucursal, IDDeposito, IDTerminal)
      VALUES (p_IDEntidad, p_IDOperacion, p_IDUsuario, p_IDSucursal, p_IDDeposito, p_IDTerminal);
      SET v_ID = LAST_INSERT_ID();
      INSERT INTO Movimiento (IDTransaccion, IDEntidad, Numero, IDSucursal, Fecha, IDTipoOperacion, IDTipoComprobante,
        NroComprobante, IDDepositoSalida, IDDepositoEntrada, Observacion, Total)
      VALUES (v_ID, p_IDEntidad, v_Numero, p_IDSucursal, IFNULL(p_Fecha, NOW()), p_IDTipoOperacion, p_IDTipoComprobante,
        IFNULL(p_NroComprobante, ''), IF(v_Entrada = 1 AND v_Salida = 0, NULL, p_IDDepositoSalida),
        IF(v_Salida = 1 AND v_Entrada = 0, NULL, p_IDDepositoEntrada), IFNULL(p_Observacion, ''), IFNULL(p_Total, 0));
      SET v_Procesado = 1, v_Mensaje = 'Registro guardado';
    END IF;
  ELSEIF NOT EXISTS (SELECT 1 FROM Movimiento WHERE IDEntidad = p_IDEntidad AND IDTransaccion = p_IDTransaccion) THEN
    SET v_Mensaje = 'El registro no existe!';
  ELSEIF (SELECT Anulado FROM Movimiento WHERE IDTransaccion = p_IDTransaccion) = 1 THEN
    SET v_Mensaje = 'El registro ya esta anulado!';
  ELSEIF v_Op = 'UPD' THEN
    UPDATE Movimiento SET Observacion = IFNULL(p_Observacion, Observacion), NroComprobante = IFNULL(p_NroComprobante, NroComprobante),
      IDTipoComprobante = IFNULL(p_IDTipoComprobante, IDTipoComprobante), Fecha = IFNULL(p_Fecha, Fecha)
    WHERE IDTransaccion = p_IDTransaccion;
    SET v_Procesado = 1, v_Mensaje = 'Registro guardado';
  ELSEIF v_Op IN ('ANULAR', 'DEL') THEN
    CALL SpExistenciaRevertir(p_IDEntidad, p_IDTransaccion);
    UPDATE Movimiento SET Anulado = 1, FechaAnulacion = NOW(), IDUsuarioAnulacion = p_IDUsuario WHERE IDTransaccion = p_IDTransaccion;
    SET v_Procesado = 1, v_Mensaje = 'Registro anulado';
  ELSE
    SET v_Mensaje = 'Operacion no valida!';
  END IF;
  SELECT v_Procesado AS Procesado, v_Mensaje AS Mensaje, v_ID AS IDTransaccion;
END $$

-- frmMovimientoStock: one line; the stock leaves the exit depot and enters the entry depot of the header.
CREATE PROCEDURE SpDetalleMovimientoTPV(p_IDEntidad INT, p_IDTransaccion INT, p_IDProducto INT, p_ID INT,
  p_IDDepositoSalida INT, p_IDDepositoEntrada INT, p_Cantidad DECIMAL(18,3), p_PrecioUnitario DECIMAL(18,2),
  p_IDImpuesto INT, p_Operacion VARCHAR(50))
proc: BEGIN
  DECLARE v_Procesado BIT(1) DEFAULT 0;
  DECLARE v_Mensaje VARCHAR(200) DEFAULT '';
  DECLARE v_Salida INT;
  DECLARE v_Entrada INT;
  DECLARE v_Fecha DATETIME;
  DECLARE v_Comprobante VARCHAR(50);
  DECLARE v_IDImpuesto INT;
  DECLARE v_Factor DECIMAL(18,4);
  DECLARE v_Total DECIMAL(18,2);
  SELECT IDDepositoSalida, IDDepositoEntrada, Fecha, CONCAT('MOV ', Numero) INTO v_Salida, v_Entrada, v_Fecha, v_Comprobante
  FROM Movimiento WHERE IDEntidad = p_IDEntidad AND IDTransaccion = p_IDTransaccion AND Anulado = 0;
  SELECT IFNULL(NULLIF(p_IDImpuesto, 0), P.IDImpuesto), IFNULL(I.FactorDiscriminado, 1) INTO v_IDImpuesto, v_Factor
  FROM Producto P LEFT JOIN Impuesto I ON I.IDEntidad = P.IDEntidad AND I.ID = IFNULL(NULLIF(p_IDImpuesto, 0), P.IDImpuesto)
  WHERE P.IDEntidad = p_IDEntidad AND P.ID = p_IDProducto;
  IF v_Fecha IS NULL THEN
    SET v_Mensaje = 'El movimiento no existe o esta anulado!';
  ELSEIF v_IDImpuesto IS NULL THEN
    SET v_Mensaje = 'El producto no existe!';
  ELSEIF IFNULL(p_Cantidad, 0) <= 0 THEN
    SET v_Mensaje = 'La cantidad debe ser mayor a cero!';
  ELSEIF UPPER(TRIM(IFNULL(p_Operacion, 'INS'))) <> 'INS' THEN
    SET v_Mensaje = 'Operacion no valida!';
  ELSE
    SET v_Total = ROUND(p_Cantidad * IFNULL(p_PrecioUnitario, 0), 2);
    INSERT INTO DetalleMovimiento (IDEntidad, IDTransaccion, ID, IDProducto, IDImpuesto, Cantidad, PrecioUnitario, Total,
      TotalImpuesto, TotalDiscriminado)
    SELECT p_IDEntidad, p_IDTransaccion, IFNULL(MAX(ID), -1) + 1, p_IDProducto, v_IDImpuesto, p_Cantidad,
      IFNULL(p_PrecioUnitario, 0), v_Total, v_Total - ROUND(v_Total / v_Factor, 2), ROUND(v_Total / v_Factor, 2)
    FROM DetalleMovimiento WHERE IDTransaccion = p_IDTransaccion;
    CALL SpExistenciaMover(p_IDEntidad, p_IDTransaccion, v_Salida, p_IDProducto, -p_Cantidad, 'MOVIMIENTO', v_Comprobante,
      p_PrecioUnitario, NULL, v_Fecha);
    CALL SpExistenciaMover(p_IDEntidad, p_IDTransaccion, v_Entrada, p_IDProducto, p_Cantidad, 'MOVIMIENTO', v_Comprobante,
      p_PrecioUnitario, NULL, v_Fecha);
    UPDATE Movimiento SET Total = (SELECT SUM(Total) FROM DetalleMovimiento WHERE IDTransaccion = p_IDTransaccion)
    WHERE IDTransaccion = p_IDTransaccion;
    SET v_Procesado = 1, v_Mensaje = 'Registro guardado';
  END IF;
  SELECT v_Procesado AS Procesado, v_Mensaje AS Mensaje;
END $$

-- frmInventario: header INS (returns IDTransaccion), UPD, ANULAR (stock back).
CREATE PROCEDURE SpInventario(p_IDEntidad INT, p_IDTransaccion INT, p_Numero INT, p_Fecha DATETIME,
  p_IDDepositoInventario INT, p_Observacion VARCHAR(500), p_Anulado TINYINT, p_Operacion VARCHAR(50), p_IDOperacion INT,
  p_IDUsuario INT, p_IDSucursal INT, p_IDDeposito INT, p_IDTerminal INT)
BEGIN
  DECLARE v_Procesado BIT(1) DEFAULT 0;
  DECLARE v_Mensaje VARCHAR(200) DEFAULT '';
  DECLARE v_ID INT DEFAULT p_IDTransaccion;
  DECLARE v_Op VARCHAR(50) DEFAULT UPPER(TRIM(IFNULL(p_Operacion, '')));
  DECLARE v_Numero INT;
  IF v_Op = 'INS' THEN
    IF NOT EXISTS (SELECT 1 FROM Deposito WHERE IDEntidad = p_IDEntidad AND ID = p_IDDepositoInventario) THEN
      SET v_Mensaje = 'Seleccione el deposito!';
    ELSE
      SELECT IFNULL(MAX(Numero), 0) + 1 INTO v_Numero FROM Inventario WHERE IDEntidad = p_IDEntidad;
      IF p_Numero IS NOT NULL AND NOT EXISTS (SELECT 1 FROM Inventario WHERE IDEntidad = p_IDEntidad AND Numero = p_Numero) THEN
        SET v_Numero = p_Numero;
      END IF;
      INSERT INTO Transaccion (IDEntidad, IDOperacion, IDUsuario, IDSucursal, IDDeposito, IDTerminal)
      VALUES (p_IDEntidad, p_IDOperacion, p_IDUsuario, p_IDSucursal, p_IDDeposito, p_IDTerminal);
      SET v_ID = LAST_INSERT_ID();
      INSERT INTO Inventario (IDTransaccion, IDEntidad, Numero, Fecha, IDDeposito, Observacion, Ajustado, FechaAjuste)
      VALUES (v_ID, p_IDEntidad, v_Numero, IFNULL(p_Fecha, NOW()), p_IDDepositoInventario, IFNULL(p_Observacion, ''), 1, NOW());
      SET v_Procesado = 1, v_Mensaje = 'Registro guardado';
    END IF;
  ELSEIF NOT EXISTS (SELECT 1 FROM Inventario WHERE IDEntidad = p_IDEntidad AND IDTransaccion = p_IDTransaccion) THEN
    SET v_Mensaje = 'El registro no existe!';
  ELSEIF (SELECT Anulado FROM Inventario WHERE IDTransaccion = p_IDTransaccion) = 1 THEN
    SET v_Mensaje = 'El registro ya esta anulado!';
  ELSEIF v_Op = 'UPD' THEN
    UPDATE Inventario SET Observacion = IFNULL(p_Observacion, Observacion), Fecha = IFNULL(p_Fecha, Fecha)
    WHERE IDTransaccion = p_IDTransaccion;
    SET v_Procesado = 1, v_Mensaje = 'Registro guardado';
  ELSEIF v_Op IN ('ANULAR', 'DEL') THEN
    CALL SpExistenciaRevertir(p_IDEntidad, p_IDTransaccion);
    UPDATE Inventario SET Anulado = 1, FechaAnulacion = NOW(), IDUsuarioAnulacion = p_IDUsuario WHERE IDTransaccion = p_IDTransaccion;
    SET v_Procesado = 1, v_Mensaje = 'Registro anulado';
  ELSE
    SET v_Mensaje = 'Operacion no valida!';
  END IF;
  SELECT v_Procesado AS Procesado, v_Mensaje AS Mensaje, v_ID AS IDTransaccion;
END $$

-- Set a product's counted stock in an inventory: the stock becomes the count (ledger: 'INVENTARIO').
CREATE PROCEDURE SpInventarioAjustarProducto(p_IDEntidad INT, p_IDTransaccion INT, p_IDProducto INT, p_Conteo DECIMAL(18,3))
BEGIN
  DECLARE v_IDDeposito INT;
  DECLARE v_Fecha DATETIME;
  DECLARE v_Numero INT;
  SELECT IDDeposito, Fecha, Numero INTO v_IDDeposito, v_Fecha, v_Numero FROM Inventario WHERE IDTransaccion = p_IDTransaccion;
  CALL SpExistenciaMover(p_IDEntidad, p_IDTransaccion, v_IDDeposito, p_IDProducto,
    p_Conteo - FExistenciaProducto(p_IDEntidad, p_IDProducto, v_IDDeposito), 'INVENTARIO', CONCAT('INV ', v_Numero),
    (SELECT CostoPromedio FROM Producto WHERE IDEntidad = p_IDEntidad AND ID = p_IDProducto), NULL, v_Fecha);
END $$

-- frmInventario: one counted product. @Conteo is the quantity counted (without one, @Sistema, the
-- figure the screen showed); the stock becomes it and the stock before is kept in Sistema.
CREATE PROCEDURE SpDetalleInventario(p_IDEntidad INT, p_IDTransaccion INT, p_IDProducto INT, p_Sistema DECIMAL(18,3),
  p_Conteo DECIMAL(18,3), p_CostoUnitario DECIMAL(18,2), p_Operacion VARCHAR(50))
BEGIN
  DECLARE v_Procesado BIT(1) DEFAULT 0;
  DECLARE v_Mensaje VARCHAR(200) DEFAULT '';
  DECLARE v_IDDeposito INT;
  SELECT IDDeposito INTO v_IDDeposito FROM Inventario WHERE IDEntidad = p_IDEntidad AND IDTransaccion = p_IDTransaccion AND Anulado = 0;
  IF v_IDDeposito IS NULL THEN
    SET v_Mensaje = 'El inventario no existe o esta anulado!';
  ELSEIF NOT EXISTS (SELECT 1 FROM Producto WHERE IDEntidad = p_IDEntidad AND ID = p_IDProducto) THEN
    SET v_Mensaje = 'El producto no existe!';
  ELSEIF UPPER(TRIM(IFNULL(p_Operacion, 'INS'))) <> 'INS' THEN
    SET v_Mensaje = 'Operacion no valida!';
  ELSE
    REPLACE INTO DetalleInventario (IDEntidad, IDTransaccion, IDProducto, Sistema, Conteo, CostoUnitario)
    VALUES (p_IDEntidad, p_IDTransaccion, p_IDProducto, FExistenciaProducto(p_IDEntidad, p_IDProducto, v_IDDeposito),
      IFNULL(p_Conteo, IFNULL(p_Sistema, 0)),
      IFNULL(p_CostoUnitario, (SELECT CostoPromedio FROM Producto WHERE IDEntidad = p_IDEntidad AND ID = p_IDProducto)));
    CALL SpInventarioAjustarProducto(p_IDEntidad, p_IDTransaccion, p_IDProducto, IFNULL(p_Conteo, IFNULL(p_Sistema, 0)));
    SET v_Procesado = 1, v_Mensaje = 'Registro guardado';
  END IF;
  SELECT v_Procesado AS Procesado, v_Mensaje AS Mensaje;
END $$

-- frmImportarProductoControlInventario: open a stock control for the depot (the import fills it).
CREATE PROCEDURE SpControlInventarioTPV(p_IDEntidad INT, p_IDDepositoOperacion INT, p_Fecha DATETIME,
  p_Observacion VARCHAR(500), p_InventarioDiferencia TINYINT, p_IDUsuario INT, p_IDSucursal INT, p_IDDeposito INT,
  p_IDTerminal INT, p_Operacion VARCHAR(50))
BEGIN
  DECLARE v_Procesado BIT(1) DEFAULT 0;
  DECLARE v_Mensaje VARCHAR(200) DEFAULT '';
  DECLARE v_ID INT DEFAULT 0;
  IF UPPER(TRIM(IFNULL(p_Operacion, ''))) <> 'INS' THEN
    SET v_Mensaje = 'Operacion no valida!';
  ELSEIF NOT EXISTS (SELECT 1 FROM Deposito WHERE IDEntidad = p_IDEntidad AND ID = p_IDDepositoOperacion) THEN
    SET v_Mensaje = 'Seleccione el deposito!';
  ELSEIF FControlInventarioTransaccion(p_IDEntidad) > 0 THEN
    SET v_Mensaje = 'Ya existe un control de inventario pendiente de ajuste!', v_ID = FControlInventarioTransaccion(p_IDEntidad);
  ELSE
    INSERT INTO Transaccion (IDEntidad, IDOperacion, IDUsuario, IDSucursal, IDDeposito, IDTerminal)
    VALUES (p_IDEntidad, (SELECT MIN(ID) FROM Operacion WHERE IDEntidad = p_IDEntidad AND Codigo = 'INV'),
            p_IDUsuario, p_IDSucursal, p_IDDeposito, p_IDTerminal);
    SET v_ID = LAST_INSERT_ID();
    INSERT INTO Inventario (IDTransaccion, IDEntidad, Numero, Fecha, IDDeposito, Observacion, ControlInventario, InventarioDiferencia)
    SELECT v_ID, p_IDEntidad, IFNULL(MAX(Numero), 0) + 1, IFNULL(p_Fecha, NOW()), p_IDDepositoOperacion,
           IFNULL(p_Observacion, ''), 1, IFNULL(p_InventarioDiferencia, 0)
    FROM Inventario WHERE IDEntidad = p_IDEntidad;
    SET v_Procesado = 1, v_Mensaje = 'Registro guardado';
  END IF;
  SELECT v_Procesado AS Procesado, v_Mensaje AS Mensaje, v_ID AS IDTransaccion;
END $$

-- frmImportarProducto.Ajustar (RPC): INS applies the open control's counts to the stock;
-- ANULAR drops the control (stock back if it was applied).
CREATE PROCEDURE SpControlInventarioAjuste(p_IDEntidad INT, p_IDTransaccion INT, p_Operacion VARCHAR(50), p_IDUsuario INT,
  p_IDSucursal INT, p_IDDeposito INT, p_IDTerminal INT, INOUT p_Mensaje VARCHAR(200), INOUT p_Procesado VARCHAR(5))
proc: BEGIN
  DECLARE v_Op VARCHAR(50) DEFAULT UPPER(TRIM(IFNULL(p_Operacion, '')));
  DECLARE v_IDProducto INT;
  DECLARE v_Conteo DECIMAL(18,3);
  DECLARE v_Fin INT DEFAULT 0;
  DECLARE c CURSOR FOR SELECT IDProducto, Conteo FROM DetalleInventario WHERE IDTransaccion = p_IDTransaccion;
  DECLARE CONTINUE HANDLER FOR NOT FOUND SET v_Fin = 1;
  SET p_Procesado = 'False';
  IF NOT EXISTS (SELECT 1 FROM Inventario WHERE IDEntidad = p_IDEntidad AND IDTransaccion = p_IDTransaccion
                 AND ControlInventario = 1 AND Anulado = 0) THEN
    SET p_Mensaje = 'El control de inventario no existe o esta anulado!'; LEAVE proc;
  END IF;
  IF v_Op = 'INS' THEN
    IF (SELECT Ajustado FROM Inventario WHERE IDTransaccion = p_IDTransaccion) = 1 THEN
      SET p_Mensaje = 'El control de inventario ya fue ajustado!'; LEAVE proc;
    END IF;
    OPEN c;
    lee: LOOP
      FETCH c INTO v_IDProducto, v_Conteo;
      IF v_Fin = 1 THEN LEAVE lee; END IF;
      CALL SpInventarioAjustarProducto(p_IDEntidad, p_IDTransaccion, v_IDProducto, v_Conteo);
    END LOOP;
    CLOSE c;
    SET p_Mensaje = 'Stock ajustado', p_Procesado = 'True';
    UPDATE Inventario SET Ajustado = 1, FechaAjuste = NOW() WHERE IDTransaccion = p_IDTransaccion;
  ELSEIF v_Op IN ('ANULAR', 'DEL') THEN
    CALL SpExistenciaRevertir(p_IDEntidad, p_IDTransaccion);
    SET p_Mensaje = 'Registro anulado', p_Procesado = 'True';
    UPDATE Inventario SET Anulado = 1, FechaAnulacion = NOW(), IDUsuarioAnulacion = p_IDUsuario WHERE IDTransaccion = p_IDTransaccion;
  ELSE
    SET p_Mensaje = 'Operacion no valida!';
  END IF;
END $$

-- The id of a classification by name, created when missing (product import).
CREATE PROCEDURE SpClasificacionObtener(p_Tabla VARCHAR(20), p_IDEntidad INT, p_Descripcion VARCHAR(100), OUT p_ID INT)
BEGIN
  SET p_ID = NULL;
  IF NULLIF(TRIM(p_Descripcion), '') IS NOT NULL THEN
    IF p_Tabla = 'TipoProducto' THEN
      SELECT MIN(ID) INTO p_ID FROM TipoProducto WHERE IDEntidad = p_IDEntidad AND Descripcion = TRIM(p_Descripcion);
      IF p_ID IS NULL THEN
        SELECT IFNULL(MAX(ID), 0) + 1 INTO p_ID FROM TipoProducto WHERE IDEntidad = p_IDEntidad;
        INSERT INTO TipoProducto (IDEntidad, ID, Descripcion) VALUES (p_IDEntidad, p_ID, TRIM(p_Descripcion));
      END IF;
    ELSEIF p_Tabla = 'Linea' THEN
      SELECT MIN(ID) INTO p_ID FROM Linea WHERE IDEntidad = p_IDEntidad AND Descripcion = TRIM(p_Descripcion);
      IF p_ID IS NULL THEN
        SELECT IFNULL(MAX(ID), 0) + 1 INTO p_ID FROM Linea WHERE IDEntidad = p_IDEntidad;
        INSERT INTO Linea (IDEntidad, ID, Descripcion) VALUES (p_IDEntidad, p_ID, TRIM(p_Descripcion));
      END IF;
    ELSE
      SELECT MIN(ID) INTO p_ID FROM SubLinea WHERE IDEntidad = p_IDEntidad AND Descripcion = TRIM(p_Descripcion);
      IF p_ID IS NULL THEN
        SELECT IFNULL(MAX(ID), 0) + 1 INTO p_ID FROM SubLinea WHERE IDEntidad = p_IDEntidad;
        INSERT INTO SubLinea (IDEntidad, ID, Descripcion) VALUES (p_IDEntidad, p_ID, TRIM(p_Descripcion));
      END IF;
    END IF;
  END IF;
END $$

-- frmImportarProducto: one row of the import file. A product is found by barcode, else by
-- reference, and created when missing; the Actualizar* flags say what of an existing one changes.
-- With @ActualizarExistencia the quantity goes into the open stock control @IDTransaccionControlInventario
-- (added to the current stock when the control counts differences).
CREATE PROCEDURE SpImportarProductoTPV(p_IDEntidad INT, p_Referencia VARCHAR(50), p_CodigoBarra VARCHAR(50),
  p_Descripcion VARCHAR(200), p_Clasificacion1 VARCHAR(100), p_Clasificacion2 VARCHAR(100), p_Clasificacion3 VARCHAR(100),
  p_Impuesto VARCHAR(50), p_Favorito VARCHAR(10), p_Precio DECIMAL(18,2), p_PrecioMinimo DECIMAL(18,2),
  p_Costo DECIMAL(18,2), p_Existencia DECIMAL(18,3), p_IDDeposito INT, p_ActualizarExistencia TINYINT,
  p_IDListaPrecio INT, p_ActualizarPrecio TINYINT, p_Actualizar TINYINT, p_ActualizarIdentificadores TINYINT,
  p_ActualizarClasificaciones TINYINT, p_ActualizarCosto TINYINT, p_CostoConIVA TINYINT, p_IDUsuario INT,
  p_IDTransaccionControlInventario INT)
proc: BEGIN
  DECLARE v_Procesado BIT(1) DEFAULT 0;
  DECLARE v_Mensaje VARCHAR(200) DEFAULT '';
  DECLARE v_Codigo VARCHAR(50) DEFAULT NULLIF(TRIM(p_CodigoBarra), '');
  DECLARE v_Ref VARCHAR(50) DEFAULT NULLIF(TRIM(p_Referencia), '');
  DECLARE v_Desc VARCHAR(200) DEFAULT NULLIF(TRIM(p_Descripcion), '');
  DECLARE v_ID INT;
  DECLARE v_Nuevo INT DEFAULT 0;
  DECLARE v_T1 INT;
  DECLARE v_T2 INT;
  DECLARE v_T3 INT;
  DECLARE v_IDImpuesto INT;
  DECLARE v_Factor DECIMAL(18,4) DEFAULT 1;
  DECLARE v_Costo DECIMAL(18,2);
  DECLARE v_Control INT;
  DECLARE v_Deposito INT;
  DECLARE v_Diferencia INT;
  DECLARE v_Existencia DECIMAL(18,3);

  IF v_Codigo IS NOT NULL THEN
    SELECT MIN(ID) INTO v_ID FROM Producto WHERE IDEntidad = p_IDEntidad AND CodigoBarra = v_Codigo;
  END IF;
  IF v_ID IS NULL AND v_Ref IS NOT NULL THEN
    SELECT MIN(ID) INTO v_ID FROM Producto WHERE IDEntidad = p_IDEntidad AND Referencia = v_Ref;
  END IF;
  IF v_ID IS NULL AND (v_Desc IS NULL OR v_Codigo IS NULL) THEN
    SELECT FBit(0) AS Procesado, 'Falta el codigo de barra o la descripcion!' AS Mensaje; LEAVE proc;
  END IF;
  SELECT MIN(ID) INTO v_IDImpuesto FROM Impuesto WHERE IDEntidad = p_IDEntidad AND NULLIF(TRIM(p_Impuesto), '') IS NOT NULL
    AND (Referencia = TRIM(p_Impuesto) OR Referencia = CONCAT(TRIM(p_Impuesto), '%') OR Descripcion = TRIM(p_Impuesto));
  IF v_ID IS NULL THEN
    SET v_Nuevo = 1;
    SELECT IFNULL(MAX(ID), 0) + 1 INTO v_ID FROM Producto WHERE IDEntidad = p_IDEntidad;
    IF v_Ref IS NULL OR EXISTS (SELECT 1 FROM Producto WHERE IDEntidad = p_IDEntidad AND Referencia = v_Ref) THEN
      SET v_Ref = LPAD(v_ID, 5, '0');
    END IF;
    INSERT INTO Producto (IDEntidad, ID, Referencia, CodigoBarra, Descripcion, DescripcionTPV, IDImpuesto)
    VALUES (p_IDEntidad, v_ID, v_Ref, v_Codigo, v_Desc, LEFT(v_Desc, 100),
            IFNULL(v_IDImpuesto, (SELECT MIN(ID) FROM Impuesto WHERE IDEntidad = p_IDEntidad)));
  ELSEIF IFNULL(p_Actualizar, 0) = 1 THEN
    UPDATE Producto SET Descripcion = IFNULL(v_Desc, Descripcion), IDImpuesto = IFNULL(v_IDImpuesto, IDImpuesto)
    WHERE IDEntidad = p_IDEntidad AND ID = v_ID;
  END IF;
  IF IFNULL(p_ActualizarIdentificadores, 0) = 1 AND v_Nuevo = 0 THEN
    IF v_Codigo IS NOT NULL AND NOT FCodigoBarraUsado(p_IDEntidad, v_Codigo, v_ID) THEN
      UPDATE Producto SET CodigoBarra = v_Codigo WHERE IDEntidad = p_IDEntidad AND ID = v_ID;
    END IF;
    IF v_Ref IS NOT NULL AND NOT EXISTS (SELECT 1 FROM Producto WHERE IDEntidad = p_IDEntidad AND Referencia = v_Ref AND ID <> v_ID) THEN
      UPDATE Producto SET Referencia = v_Ref WHERE IDEntidad = p_IDEntidad AND ID = v_ID;
    END IF;
  END IF;
  IF v_Nuevo = 1 OR IFNULL(p_ActualizarClasificaciones, 0) = 1 THEN
    CALL SpClasificacionObtener('TipoProducto', p_IDEntidad, p_Clasificacion1, v_T1);
    CALL SpClasificacionObtener('Linea', p_IDEntidad, p_Clasificacion2, v_T2);
    CALL SpClasificacionObtener('SubLinea', p_IDEntidad, p_Clasificacion3, v_T3);
    UPDATE Producto SET IDTipoProducto = IFNULL(v_T1, IDTipoProducto), IDLinea = IFNULL(v_T2, IDLinea), IDSubLinea = IFNULL(v_T3, IDSubLinea)
    WHERE IDEntidad = p_IDEntidad AND ID = v_ID;
  END IF;
  IF (v_Nuevo = 1 OR IFNULL(p_Actualizar, 0) = 1) AND NULLIF(TRIM(p_Favorito), '') IS NOT NULL THEN
    UPDATE Producto SET IncluirFavorito = (UPPER(TRIM(p_Favorito)) IN ('SI', 'S', '1', 'TRUE', 'X'))
    WHERE IDEntidad = p_IDEntidad AND ID = v_ID;
  END IF;
  IF (v_Nuevo = 1 OR IFNULL(p_ActualizarCosto, 0) = 1) AND p_Costo IS NOT NULL THEN
    SELECT IFNULL(I.FactorDiscriminado, 1) INTO v_Factor FROM Producto P
    LEFT JOIN Impuesto I ON I.IDEntidad = P.IDEntidad AND I.ID = P.IDImpuesto WHERE P.IDEntidad = p_IDEntidad AND P.ID = v_ID;
    SET v_Costo = IF(IFNULL(p_CostoConIVA, 0) = 1, ROUND(p_Costo / v_Factor, 2), p_Costo);
    UPDATE Producto SET CostoPromedio = v_Costo, UltimoCosto = v_Costo WHERE IDEntidad = p_IDEntidad AND ID = v_ID;
  END IF;
  IF IFNULL(p_ActualizarPrecio, 0) = 1 AND IFNULL(p_IDListaPrecio, 0) > 0 AND p_Precio IS NOT NULL THEN
    CALL SpProductoPrecioGuardar(p_IDEntidad, v_ID, p_IDListaPrecio, p_Precio, p_PrecioMinimo, p_IDUsuario);
  END IF;
  IF IFNULL(p_ActualizarExistencia, 0) = 1 AND p_Existencia IS NOT NULL THEN
    SELECT IDTransaccion, IDDeposito, InventarioDiferencia INTO v_Control, v_Deposito, v_Diferencia FROM Inventario
    WHERE IDEntidad = p_IDEntidad AND IDTransaccion = p_IDTransaccionControlInventario AND ControlInventario = 1
      AND Ajustado = 0 AND Anulado = 0;
    IF v_Control IS NULL THEN
      SELECT FBit(0) AS Procesado, 'No hay un control de inventario abierto para el stock!' AS Mensaje; LEAVE proc;
    END IF;
    SET v_Existencia = FExistenciaProducto(p_IDEntidad, v_ID, v_Deposito);
    INSERT INTO DetalleInventario (IDEntidad, IDTransaccion, IDProducto, Sistema, Conteo, CostoUnitario)
    VALUES (p_IDEntidad, v_Control, v_ID, v_Existencia, IF(v_Diferencia = 1, v_Existencia, 0) + p_Existencia,
            (SELECT CostoPromedio FROM Producto WHERE IDEntidad = p_IDEntidad AND ID = v_ID))
    ON DUPLICATE KEY UPDATE Conteo = Conteo + p_Existencia;
  END IF;
  SET v_Procesado = 1, v_Mensaje = IF(v_Nuevo = 1, 'Producto creado', 'Producto actualizado');
  SELECT v_Procesado AS Procesado, v_Mensaje AS Mensaje;
END $$

-- frmProductoCargaAutomatica: add the quantity to the product's stock in the depot.
CREATE PROCEDURE SpImportarCodigoBarra(p_IDEntidad INT, p_IDProducto INT, p_IDDeposito INT, p_Cantidad DECIMAL(18,3))
BEGIN
  DECLARE v_Procesado BIT(1) DEFAULT 0;
  DECLARE v_Mensaje VARCHAR(200) DEFAULT '';
  IF NOT EXISTS (SELECT 1 FROM Producto WHERE IDEntidad = p_IDEntidad AND ID = p_IDProducto) THEN
    SET v_Mensaje = 'El producto no existe!';
  ELSEIF NOT EXISTS (SELECT 1 FROM Deposito WHERE IDEntidad = p_IDEntidad AND ID = p_IDDeposito) THEN
    SET v_Mensaje = 'El deposito no existe!';
  ELSEIF IFNULL(p_Cantidad, 0) = 0 THEN
    SET v_Mensaje = 'Sin cantidad';
  ELSE
    CALL SpExistenciaMover(p_IDEntidad, NULL, p_IDDeposito, p_IDProducto, p_Cantidad, 'CARGA AUTOMATICA', '',
      (SELECT CostoPromedio FROM Producto WHERE IDEntidad = p_IDEntidad AND ID = p_IDProducto), NULL, NOW());
    SET v_Procesado = 1, v_Mensaje = CONCAT('Stock: ', FORMAT(FExistenciaProducto(p_IDEntidad, p_IDProducto, p_IDDeposito), 2, 'es_PY'));
  END IF;
  SELECT v_Procesado AS Procesado, v_Mensaje AS Mensaje;
END $$

DELIMITER ;

-- The minimum stock of a product in a depot (frmExistenciaMinima); products under it are shown in red.
CREATE TABLE ExistenciaMinima (
  IDEntidad INT NOT NULL,
  IDDeposito INT NOT NULL,
  IDProducto INT NOT NULL,
  ExistenciaMinima DECIMAL(18,3) NOT NULL DEFAULT 0,
  PRIMARY KEY (IDEntidad, IDDeposito, IDProducto)
);

-- Every active product in every depot, with its stock and minimum (0 when none is set).
CREATE VIEW VExistenciaMinima AS
  SELECT P.IDEntidad, D.ID AS IDDeposito, P.ID AS IDProducto, P.Referencia, P.CodigoBarra, P.Descripcion AS Producto,
         IFNULL(E.Existencia, 0) AS Existencia, IFNULL(M.ExistenciaMinima, 0) AS ExistenciaMinima
  FROM Producto P
  JOIN Deposito D ON D.IDEntidad = P.IDEntidad
  LEFT JOIN ExistenciaDeposito E ON E.IDEntidad = P.IDEntidad AND E.IDDeposito = D.ID AND E.IDProducto = P.ID
  LEFT JOIN ExistenciaMinima M ON M.IDEntidad = P.IDEntidad AND M.IDDeposito = D.ID AND M.IDProducto = P.ID
  WHERE P.Estado = 1;

DELIMITER $$

-- frmExistenciaMinima (RPC): the minimum stock of a product in a depot.
CREATE PROCEDURE SpExistenciaMinima(p_IDEntidad INT, p_IDProducto INT, p_IDDeposito INT, p_ExistenciaMinima DECIMAL(18,3),
  INOUT p_Mensaje VARCHAR(200), INOUT p_Procesado VARCHAR(5), p_IDUsuario INT, p_IDTerminal INT)
proc: BEGIN
  SET p_Procesado = 'False';
  IF NOT EXISTS (SELECT 1 FROM Producto WHERE IDEntidad = p_IDEntidad AND ID = p_IDProducto)
     OR NOT EXISTS (SELECT 1 FROM Deposito WHERE IDEntidad = p_IDEntidad AND ID = p_IDDeposito) THEN
    SET p_Mensaje = 'Seleccione un producto y un deposito validos!'; LEAVE proc;
  END IF;
  IF IFNULL(p_ExistenciaMinima, 0) < 0 THEN SET p_Mensaje = 'Ingrese una existencia minima valida!'; LEAVE proc; END IF;
  INSERT INTO ExistenciaMinima (IDEntidad, IDDeposito, IDProducto, ExistenciaMinima)
  VALUES (p_IDEntidad, p_IDDeposito, p_IDProducto, IFNULL(p_ExistenciaMinima, 0))
  ON DUPLICATE KEY UPDATE ExistenciaMinima = VALUES(ExistenciaMinima);
  SET p_Procesado = 'True', p_Mensaje = 'Registro guardado!';
END $$

DELIMITER ;
