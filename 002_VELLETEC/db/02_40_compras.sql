-- Purchases and expenses (conventions in 01_00_convenciones.sql).
-- A purchase line raises the stock of the purchase's depot and sets the product's costs
-- (costs are typed with tax; the product keeps them without tax: cost / FactorDiscriminado).
-- frmCompra / frmCompra2 (SpCompra + SpDetalleCompra): processed at once, EstadoCompra 'PROCESADO'.
-- frmCompra3 (SpCompra2 + SpDetalleCompra2): NUEVO reserves the number ('NO VALIDO'), GUARDAR keeps
-- the header and lines ('PENDIENTE'), PROCESAR moves stock and costs ('PROCESADO'); ANULAR undoes.
-- Saldo: what is still owed (credit purchases); payment orders and credit notes lower it.

CREATE TABLE Compra (
  IDTransaccion INT NOT NULL PRIMARY KEY,
  IDEntidad INT NOT NULL,
  Numero INT NOT NULL,
  IDSucursal INT NOT NULL,
  IDDeposito INT NULL,
  IDProveedor INT NULL,
  IDTipoComprobante INT NULL,
  NroComprobante VARCHAR(50) NOT NULL DEFAULT '',
  Fecha DATETIME NOT NULL,
  FechaEntrada DATETIME NOT NULL,
  FechaVencimiento DATETIME NULL,
  Timbrado VARCHAR(20) NOT NULL DEFAULT '',
  FechaVencimientoTimbrado DATETIME NULL,
  Credito BIT(1) NOT NULL DEFAULT 0,
  Observacion VARCHAR(500) NOT NULL DEFAULT '',
  Total DECIMAL(18,2) NOT NULL DEFAULT 0,
  TotalImpuesto DECIMAL(18,2) NOT NULL DEFAULT 0,
  TotalDiscriminado DECIMAL(18,2) NOT NULL DEFAULT 0,
  Saldo DECIMAL(18,2) NOT NULL DEFAULT 0,
  EstadoCompra VARCHAR(20) NOT NULL DEFAULT 'PROCESADO',
  Eliminado BIT(1) NOT NULL DEFAULT 0,
  FechaEliminado DATETIME NULL,
  IDUsuarioEliminado INT NULL,
  KEY (IDEntidad, IDSucursal, Numero),
  KEY (IDEntidad, IDProveedor)
);

CREATE TABLE DetalleCompra (
  IDEntidad INT NOT NULL,
  IDTransaccion INT NOT NULL,
  ID INT NOT NULL,
  IDProducto INT NOT NULL,
  IDDeposito INT NULL,
  IDImpuesto INT NOT NULL DEFAULT 1,
  Cantidad DECIMAL(18,3) NOT NULL DEFAULT 0,
  PrecioUnitario DECIMAL(18,2) NOT NULL DEFAULT 0,   -- unit cost with tax
  Total DECIMAL(18,2) NOT NULL DEFAULT 0,
  TotalImpuesto DECIMAL(18,2) NOT NULL DEFAULT 0,
  TotalDiscriminado DECIMAL(18,2) NOT NULL DEFAULT 0,
  TotalDescuento DECIMAL(18,2) NOT NULL DEFAULT 0,
  PrecioVenta DECIMAL(18,2) NOT NULL DEFAULT 0,      -- new sale price (list 1) set by the purchase, 0 = keep
  PRIMARY KEY (IDTransaccion, ID)
);

CREATE TABLE Gasto (
  IDTransaccion INT NOT NULL PRIMARY KEY,
  IDEntidad INT NOT NULL,
  Numero INT NOT NULL,
  IDSucursal INT NOT NULL,
  IDTipoComprobante INT NULL,
  Comprobante VARCHAR(50) NOT NULL DEFAULT '',
  Fecha DATETIME NOT NULL,
  IDConcepto INT NULL,
  IDProveedor INT NULL,
  Credito BIT(1) NOT NULL DEFAULT 0,
  Observacion VARCHAR(500) NOT NULL DEFAULT '',
  Total DECIMAL(18,2) NOT NULL DEFAULT 0,
  Eliminado BIT(1) NOT NULL DEFAULT 0,
  FechaEliminado DATETIME NULL,
  IDUsuarioEliminado INT NULL,
  KEY (IDEntidad, Numero)
);

CREATE VIEW VCompra AS
  SELECT C.IDEntidad, C.IDTransaccion, C.Numero, C.IDSucursal, C.IDSucursal AS IDSucursalOperacion,
         IFNULL(S.Descripcion, '') AS Sucursal, IFNULL(S.Codigo, '') AS SucursalOperacion,
         C.IDDeposito, IFNULL(D.Deposito, '') AS Deposito, C.IDProveedor, IFNULL(P.RazonSocial, '') AS Proveedor,
         IFNULL(P.RUC, '') AS RUC, C.IDTipoComprobante, IFNULL(TC.Codigo, '') AS TipoComprobante,
         C.NroComprobante, C.NroComprobante AS Comprobante, C.Fecha, DATE_FORMAT(C.Fecha, '%d/%m/%Y') AS Fec,
         C.FechaEntrada, C.FechaVencimiento, DATE_FORMAT(IFNULL(C.FechaVencimiento, C.Fecha), '%d/%m/%Y') AS `Fec. Venc.`,
         C.Timbrado, C.FechaVencimientoTimbrado, C.Credito, IF(C.Credito = 1, 'CREDITO', 'CONTADO') AS Condicion,
         C.Observacion, C.Total, C.TotalImpuesto, C.TotalDiscriminado, C.Saldo, C.EstadoCompra,
         C.Eliminado, C.FechaEliminado, IFNULL(UE.Usuario, '') AS UsuarioEliminado,
         T.IDUsuario, T.IDTerminal, T.Fecha AS FechaTransaccion, IFNULL(U.Usuario, '') AS Usuario,
         (SELECT COUNT(*) FROM DetalleCompra X WHERE X.IDTransaccion = C.IDTransaccion) AS Cantidad
  FROM Compra C
  JOIN Transaccion T ON T.IDTransaccion = C.IDTransaccion
  LEFT JOIN Sucursal S ON S.IDEntidad = C.IDEntidad AND S.ID = C.IDSucursal
  LEFT JOIN VDeposito D ON D.IDEntidad = C.IDEntidad AND D.ID = C.IDDeposito
  LEFT JOIN Proveedor P ON P.IDEntidad = C.IDEntidad AND P.ID = C.IDProveedor
  LEFT JOIN TipoComprobante TC ON TC.IDEntidad = C.IDEntidad AND TC.ID = C.IDTipoComprobante
  LEFT JOIN Usuario U ON U.IDEntidad = C.IDEntidad AND U.ID = T.IDUsuario
  LEFT JOIN Usuario UE ON UE.IDEntidad = C.IDEntidad AND UE.ID = C.IDUsuarioEliminado;

CREATE VIEW VDetalleCompra AS
  SELECT D.IDEntidad, D.IDTransaccion, D.ID, D.IDProducto, P.Referencia, P.CodigoBarra, P.Descripcion,
         P.Descripcion AS Producto, D.IDDeposito, D.IDImpuesto, IFNULL(I.Descripcion, '') AS Impuesto,
         IFNULL(I.FactorDiscriminado, 1) AS FactorDiscriminado, D.Cantidad, D.PrecioUnitario, D.PrecioUnitario AS `Pre. Uni.`,
         D.Total, D.TotalImpuesto, D.TotalDiscriminado, D.TotalDescuento,
         C.Fecha, C.NroComprobante, C.NroComprobante AS Comprobante, IF(C.Credito = 1, 'CREDITO', 'CONTADO') AS Condicion,
         C.Eliminado, C.IDProveedor, C.IDSucursal, C.EstadoCompra,
         CONCAT(DATE_FORMAT(C.Fecha, '%d/%m/%Y'), ' - ', IFNULL(TC.Codigo, ''), ' ', C.NroComprobante, ' - ', IFNULL(PR.RazonSocial, '')) AS Grupo
  FROM DetalleCompra D
  JOIN Compra C ON C.IDTransaccion = D.IDTransaccion
  JOIN Producto P ON P.IDEntidad = D.IDEntidad AND P.ID = D.IDProducto
  LEFT JOIN Impuesto I ON I.IDEntidad = D.IDEntidad AND I.ID = D.IDImpuesto
  LEFT JOIN TipoComprobante TC ON TC.IDEntidad = C.IDEntidad AND TC.ID = C.IDTipoComprobante
  LEFT JOIN Proveedor PR ON PR.IDEntidad = C.IDEntidad AND PR.ID = C.IDProveedor;

CREATE VIEW VGasto AS
  SELECT G.IDEntidad, G.IDTransaccion, G.IDTransaccion AS ID, G.Numero, G.IDSucursal, G.IDSucursal AS IDSucursalOperacion,
         IFNULL(S.Descripcion, '') AS Sucursal, G.IDTipoComprobante, IFNULL(TC.Codigo, '') AS TipoComprobante,
         G.Comprobante, G.Fecha, DATE_FORMAT(G.Fecha, '%d/%m/%Y') AS Fec, G.IDConcepto, IFNULL(CO.Descripcion, '') AS Concepto,
         G.IDProveedor, IFNULL(P.RazonSocial, '') AS Proveedor, G.Credito, IF(G.Credito = 1, 'CREDITO', 'CONTADO') AS Condicion,
         G.Observacion, G.Total, G.Eliminado, IF(G.Eliminado = 1, 'ANULADO', 'ACTIVO') AS EstadoGasto,
         G.FechaEliminado, IFNULL(UE.Usuario, '') AS UsuarioEliminado,
         T.IDUsuario, T.IDTerminal, T.Fecha AS FechaTransaccion, IFNULL(U.Usuario, '') AS Usuario
  FROM Gasto G
  JOIN Transaccion T ON T.IDTransaccion = G.IDTransaccion
  LEFT JOIN Sucursal S ON S.IDEntidad = G.IDEntidad AND S.ID = G.IDSucursal
  LEFT JOIN TipoComprobante TC ON TC.IDEntidad = G.IDEntidad AND TC.ID = G.IDTipoComprobante
  LEFT JOIN Concepto CO ON CO.IDEntidad = G.IDEntidad AND CO.ID = G.IDConcepto
  LEFT JOIN Proveedor P ON P.IDEntidad = G.IDEntidad AND P.ID = G.IDProveedor
  LEFT JOIN Usuario U ON U.IDEntidad = G.IDEntidad AND U.ID = T.IDUsuario
  LEFT JOIN Usuario UE ON UE.IDEntidad = G.IDEntidad AND UE.ID = G.IDUsuarioEliminado;

DELIMITER $$

-- Header totals from the lines; the balance is the total for a credit purchase.
CREATE PROCEDURE SpCompraTotalizar(p_IDTransaccion INT)
  UPDATE Compra C
  JOIN (SELECT IFNULL(SUM(Total), 0) AS T, IFNULL(SUM(TotalImpuesto), 0) AS I, IFNULL(SUM(TotalDiscriminado), 0) AS D
        FROM DetalleCompra WHERE IDTransaccion = p_IDTransaccion) X
  SET C.Total = X.T, C.TotalImpuesto = X.I, C.TotalDiscriminado = X.D, C.Saldo = IF(C.Credito = 1, X.T, 0)
  WHERE C.IDTransaccion = p_IDTransaccion $$

-- Insert a purchase line (ID = next), its tax split from the product's tax.
CREATE PROCEDURE SpCompraInsertarLinea(p_IDEntidad INT, p_IDTransaccion INT, p_IDProducto INT, p_IDDeposito INT,
  p_IDImpuesto INT, p_Cantidad DECIMAL(18,3), p_PrecioUnitario DECIMAL(18,2), p_Total DECIMAL(18,2), p_PrecioVenta DECIMAL(18,2),
  OUT p_ID INT)
BEGIN
  DECLARE v_IDImpuesto INT;
  DECLARE v_Factor DECIMAL(18,4);
  DECLARE v_Total DECIMAL(18,2) DEFAULT IFNULL(p_Total, ROUND(p_Cantidad * IFNULL(p_PrecioUnitario, 0), 2));
  SELECT IFNULL(NULLIF(p_IDImpuesto, 0), P.IDImpuesto), IFNULL(I.FactorDiscriminado, 1) INTO v_IDImpuesto, v_Factor
  FROM Producto P LEFT JOIN Impuesto I ON I.IDEntidad = P.IDEntidad AND I.ID = IFNULL(NULLIF(p_IDImpuesto, 0), P.IDImpuesto)
  WHERE P.IDEntidad = p_IDEntidad AND P.ID = p_IDProducto;
  SELECT IFNULL(MAX(ID), -1) + 1 INTO p_ID FROM DetalleCompra WHERE IDTransaccion = p_IDTransaccion;
  INSERT INTO DetalleCompra (IDEntidad, IDTransaccion, ID, IDProducto, IDDeposito, IDImpuesto, Cantidad, PrecioUnitario, Total,
    TotalImpuesto, TotalDiscriminado, PrecioVenta)
  VALUES (p_IDEntidad, p_IDTransaccion, p_ID, p_IDProducto, p_IDDeposito, v_IDImpuesto, p_Cantidad,
    IFNULL(p_PrecioUnitario, ROUND(v_Total / p_Cantidad, 2)), v_Total, v_Total - ROUND(v_Total / v_Factor, 2),
    ROUND(v_Total / v_Factor, 2), IFNULL(p_PrecioVenta, 0));
END $$

-- Apply a purchase line: stock into the depot, average and last cost, new sale price.
CREATE PROCEDURE SpCompraAplicarLinea(p_IDTransaccion INT, p_ID INT)
BEGIN
  DECLARE v_IDEntidad INT;
  DECLARE v_IDProducto INT;
  DECLARE v_IDDeposito INT;
  DECLARE v_Cantidad DECIMAL(18,3);
  DECLARE v_Precio DECIMAL(18,2);
  DECLARE v_Venta DECIMAL(18,2);
  DECLARE v_Costo DECIMAL(18,2);
  DECLARE v_Stock DECIMAL(18,3);
  DECLARE v_Fecha DATETIME;
  DECLARE v_Comprobante VARCHAR(50);
  SELECT D.IDEntidad, D.IDProducto, IFNULL(D.IDDeposito, C.IDDeposito), D.Cantidad, D.PrecioUnitario, D.PrecioVenta,
         ROUND(D.PrecioUnitario / IFNULL(I.FactorDiscriminado, 1), 2), C.FechaEntrada, C.NroComprobante
    INTO v_IDEntidad, v_IDProducto, v_IDDeposito, v_Cantidad, v_Precio, v_Venta, v_Costo, v_Fecha, v_Comprobante
  FROM DetalleCompra D JOIN Compra C ON C.IDTransaccion = D.IDTransaccion
  LEFT JOIN Impuesto I ON I.IDEntidad = D.IDEntidad AND I.ID = D.IDImpuesto
  WHERE D.IDTransaccion = p_IDTransaccion AND D.ID = p_ID;
  SELECT IFNULL(SUM(Existencia), 0) INTO v_Stock FROM ExistenciaDeposito WHERE IDEntidad = v_IDEntidad AND IDProducto = v_IDProducto;
  UPDATE Producto SET UltimoCosto = v_Costo,
    CostoPromedio = IF(v_Stock <= 0 OR CostoPromedio = 0, v_Costo, ROUND((v_Stock * CostoPromedio + v_Cantidad * v_Costo) / (v_Stock + v_Cantidad), 2))
  WHERE IDEntidad = v_IDEntidad AND ID = v_IDProducto;
  IF v_Venta > 0 THEN CALL SpProductoPrecioGuardar(v_IDEntidad, v_IDProducto, 1, v_Venta, NULL, NULL); END IF;
  CALL SpExistenciaMover(v_IDEntidad, p_IDTransaccion, v_IDDeposito, v_IDProducto, v_Cantidad, 'COMPRA', v_Comprobante, v_Precio,
    IFNULL((SELECT Precio FROM ProductoListaPrecio WHERE IDEntidad = v_IDEntidad AND IDProducto = v_IDProducto AND IDListaPrecio = 1), 0),
    v_Fecha);
END $$

-- Header checks shared by SpCompra and SpCompra2; '' when the header may be saved.
CREATE FUNCTION FCompraValidar(p_IDEntidad INT, p_IDTransaccion INT, p_IDProveedor INT, p_IDDeposito INT,
  p_IDTipoComprobante INT, p_NroComprobante VARCHAR(50)) RETURNS VARCHAR(200) NOT DETERMINISTIC READS SQL DATA
BEGIN
  IF NOT EXISTS (SELECT 1 FROM Proveedor WHERE IDEntidad = p_IDEntidad AND ID = p_IDProveedor) THEN RETURN 'Seleccione un proveedor!'; END IF;
  IF NOT EXISTS (SELECT 1 FROM Deposito WHERE IDEntidad = p_IDEntidad AND ID = p_IDDeposito) THEN RETURN 'Seleccione un deposito!'; END IF;
  IF p_IDTipoComprobante IS NULL THEN RETURN 'Seleccione el tipo de comprobante!'; END IF;
  IF NULLIF(TRIM(p_NroComprobante), '') IS NULL THEN RETURN 'Introduzca el numero de comprobante!'; END IF;
  IF EXISTS (SELECT 1 FROM Compra WHERE IDEntidad = p_IDEntidad AND IDProveedor = p_IDProveedor AND Eliminado = 0
             AND NroComprobante = TRIM(p_NroComprobante) AND IDTransaccion <> IFNULL(p_IDTransaccion, 0)) THEN
    RETURN 'El comprobante ya fue registrado para este proveedor!';
  END IF;
  RETURN '';
END $$

-- Annul a purchase: stock back (when it was processed), no balance left.
CREATE FUNCTION FCompraAnulable(p_IDEntidad INT, p_IDTransaccion INT) RETURNS VARCHAR(200) NOT DETERMINISTIC READS SQL DATA
BEGIN
  IF NOT EXISTS (SELECT 1 FROM Compra WHERE IDEntidad = p_IDEntidad AND IDTransaccion = p_IDTransaccion) THEN RETURN 'El registro no existe!'; END IF;
  IF (SELECT Eliminado FROM Compra WHERE IDTransaccion = p_IDTransaccion) = 1 THEN RETURN 'El registro ya esta anulado!'; END IF;
  IF EXISTS (SELECT 1 FROM DetalleOrdenPago D JOIN OrdenPago O ON O.IDTransaccion = D.IDTransaccion
             WHERE D.IDTransaccionCompra = p_IDTransaccion AND O.Anulado = 0 AND O.Procesado = 1) THEN
    RETURN 'La compra tiene pagos registrados! Anule primero la orden de pago.';
  END IF;
  RETURN '';
END $$

CREATE PROCEDURE SpCompraAnular(p_IDEntidad INT, p_IDTransaccion INT, p_IDUsuario INT)
BEGIN
  CALL SpExistenciaRevertir(p_IDEntidad, p_IDTransaccion);
  UPDATE Compra SET Eliminado = 1, EstadoCompra = 'ANULADO', Saldo = 0, FechaEliminado = NOW(), IDUsuarioEliminado = p_IDUsuario
  WHERE IDTransaccion = p_IDTransaccion;
END $$

-- frmCompra / frmCompra2: header INS (returns IDTransaccion; the lines follow with SpDetalleCompra), UPD, DEL (annul).
CREATE PROCEDURE SpCompra(p_IDEntidad INT, p_IDTransaccion INT, p_Numero INT, p_Fecha DATETIME, p_FechaEntrada DATETIME,
  p_IDTipoComprobante INT, p_NroComprobante VARCHAR(50), p_Observacion VARCHAR(500), p_Total DECIMAL(18,2),
  p_TotalImpuesto DECIMAL(18,2), p_TotalDiscriminado DECIMAL(18,2), p_Credito TINYINT, p_IDProveedor INT,
  p_IDSucursalOperacion INT, p_IDDepositoOperacion INT, p_NroTimbrado VARCHAR(20), p_VtoTimbrado DATETIME,
  p_Operacion VARCHAR(50), p_IDOperacion INT, p_IDUsuario INT, p_IDSucursal INT, p_IDDeposito INT, p_IDTerminal INT)
BEGIN
  DECLARE v_Procesado BIT(1) DEFAULT 0;
  DECLARE v_Mensaje VARCHAR(200) DEFAULT '';
  DECLARE v_ID INT DEFAULT p_IDTransaccion;
  DECLARE v_Op VARCHAR(50) DEFAULT UPPER(TRIM(IFNULL(p_Operacion, '')));
  DECLARE v_Sucursal INT DEFAULT IFNULL(p_IDSucursalOperacion, p_IDSucursal);
  DECLARE v_Numero INT;
  IF v_Op = 'INS' THEN
    SET v_Mensaje = FCompraValidar(p_IDEntidad, NULL, p_IDProveedor, p_IDDepositoOperacion, p_IDTipoComprobante, p_NroComprobante);
    IF v_Mensaje = '' AND v_Sucursal IS NULL THEN SET v_Mensaje = 'Seleccione la sucursal!'; END IF;
    IF v_Mensaje = '' THEN
      SELECT IFNULL(MAX(Numero), 0) + 1 INTO v_Numero FROM Compra WHERE IDEntidad = p_IDEntidad AND IDSucursal = v_Sucursal;
      IF p_Numero IS NOT NULL AND NOT EXISTS (SELECT 1 FROM Compra WHERE IDEntidad = p_IDEntidad AND IDSucursal = v_Sucursal
         AND Numero = p_Numero) THEN SET v_Numero = p_Numero; END IF;
      INSERT INTO Transaccion (IDEntidad, IDOperacion, IDUsuario, IDSucursal, IDDeposito, IDTerminal)
      VALUES (p_IDEntidad, p_IDOperacion, p_IDUsuario, p_IDSucursal, p_IDDeposito, p_IDTerminal);
      SET v_ID = LAST_INSERT_ID();
      INSERT INTO Compra (IDTransaccion, IDEntidad, Numero, IDSucursal, IDDeposito, IDProveedor, IDTipoComprobante, NroComprobante,
        Fecha, FechaEntrada, FechaVencimiento, Timbrado, FechaVencimientoTimbrado, Credito, Observacion, Total, TotalImpuesto,
        TotalDiscriminado, Saldo, EstadoCompra)
      VALUES (v_ID, p_IDEntidad, v_Numero, v_Sucursal, p_IDDepositoOperacion, p_IDProveedor, p_IDTipoComprobante,
        TRIM(p_NroComprobante), IFNULL(p_Fecha, IFNULL(p_FechaEntrada, NOW())), IFNULL(p_FechaEntrada, NOW()),
        IFNULL(p_Fecha, IFNULL(p_FechaEntrada, NOW())), IFNULL(p_NroTimbrado, ''), p_VtoTimbrado, IFNULL(p_Credito, 0),
        IFNULL(p_Observacion, ''), IFNULL(p_Total, 0), IFNULL(p_TotalImpuesto, 0), IFNULL(p_TotalDiscriminado, 0),
        IF(IFNULL(p_Credito, 0) = 1, IFNULL(p_Total, 0), 0), 'PROCESADO');
      SET v_Procesado = 1, v_Mensaje = 'Registro guardado';
    END IF;
  ELSEIF v_Op = 'UPD' THEN
    IF NOT EXISTS (SELECT 1 FROM Compra WHERE IDEntidad = p_IDEntidad AND IDTransaccion = p_IDTransaccion AND Eliminado = 0) THEN
      SET v_Mensaje = 'El registro no existe o esta anulado!';
    ELSE
      UPDATE Compra SET Observacion = IFNULL(p_Observacion, Observacion), Timbrado = IFNULL(p_NroTimbrado, Timbrado),
        FechaVencimientoTimbrado = IFNULL(p_VtoTimbrado, FechaVencimientoTimbrado),
        NroComprobante = IFNULL(NULLIF(TRIM(p_NroComprobante), ''), NroComprobante), Fecha = IFNULL(p_Fecha, Fecha)
      WHERE IDTransaccion = p_IDTransaccion;
      SET v_Procesado = 1, v_Mensaje = 'Registro guardado';
    END IF;
  ELSEIF v_Op IN ('DEL', 'ANULAR') THEN
    SET v_Mensaje = FCompraAnulable(p_IDEntidad, p_IDTransaccion);
    IF v_Mensaje = '' THEN
      CALL SpCompraAnular(p_IDEntidad, p_IDTransaccion, p_IDUsuario);
      SET v_Procesado = 1, v_Mensaje = 'Registro anulado';
    END IF;
  ELSE
    SET v_Mensaje = 'Operacion no valida!';
  END IF;
  SELECT v_Procesado AS Procesado, v_Mensaje AS Mensaje, v_ID AS IDTransaccion;
END $$

-- frmCompra / frmCompra2: one line, applied at once (stock, costs, sale price).
CREATE PROCEDURE SpDetalleCompra(p_IDEntidad INT, p_IDTransaccion INT, p_IDProducto INT, p_ID INT, p_IDDeposito INT,
  p_IDImpuesto INT, p_Cantidad DECIMAL(18,3), p_PrecioUnitario DECIMAL(18,2), p_Total DECIMAL(18,2),
  p_TotalImpuesto DECIMAL(18,2), p_TotalDiscriminado DECIMAL(18,2), p_Operacion VARCHAR(50), p_Mensaje VARCHAR(200),
  p_Procesado VARCHAR(5), p_PrecioVenta DECIMAL(18,2))
BEGIN
  DECLARE v_Procesado BIT(1) DEFAULT 0;
  DECLARE v_Mensaje VARCHAR(200) DEFAULT '';
  DECLARE v_Linea INT;
  IF NOT EXISTS (SELECT 1 FROM Compra WHERE IDEntidad = p_IDEntidad AND IDTransaccion = p_IDTransaccion AND Eliminado = 0) THEN
    SET v_Mensaje = 'La compra no existe o esta anulada!';
  ELSEIF NOT EXISTS (SELECT 1 FROM Producto WHERE IDEntidad = p_IDEntidad AND ID = p_IDProducto) THEN
    SET v_Mensaje = 'El producto no existe!';
  ELSEIF IFNULL(p_Cantidad, 0) <= 0 THEN
    SET v_Mensaje = 'La cantidad debe ser mayor a cero!';
  ELSEIF UPPER(TRIM(IFNULL(p_Operacion, 'INS'))) <> 'INS' THEN
    SET v_Mensaje = 'Operacion no valida!';
  ELSE
    CALL SpCompraInsertarLinea(p_IDEntidad, p_IDTransaccion, p_IDProducto,
      IFNULL(p_IDDeposito, (SELECT IDDeposito FROM Compra WHERE IDTransaccion = p_IDTransaccion)), p_IDImpuesto, p_Cantidad,
      p_PrecioUnitario, p_Total, p_PrecioVenta, v_Linea);
    CALL SpCompraAplicarLinea(p_IDTransaccion, v_Linea);
    CALL SpCompraTotalizar(p_IDTransaccion);
    SET v_Procesado = 1, v_Mensaje = 'Registro guardado';
  END IF;
  SELECT v_Procesado AS Procesado, v_Mensaje AS Mensaje;
END $$

-- frmCompra3: NUEVO, GUARDAR (header; the lines are sent again after it), PROCESAR, ANULAR.
CREATE PROCEDURE SpCompra2(p_IDEntidad INT, p_Operacion VARCHAR(50), p_IDOperacion INT, p_IDUsuario INT, p_IDSucursal INT,
  p_IDDeposito INT, p_IDTerminal INT, p_IDTransaccion INT, p_Fecha DATETIME, p_FechaEntrada DATETIME,
  p_IDTipoComprobante INT, p_NroComprobante VARCHAR(50), p_Observacion VARCHAR(500), p_Credito TINYINT, p_IDProveedor INT,
  p_IDDepositoOperacion INT, p_NroTimbrado VARCHAR(20), p_VtoTimbrado DATETIME)
BEGIN
  DECLARE v_Procesado BIT(1) DEFAULT 0;
  DECLARE v_Mensaje VARCHAR(200) DEFAULT '';
  DECLARE v_ID INT DEFAULT p_IDTransaccion;
  DECLARE v_Numero INT;
  DECLARE v_Estado VARCHAR(20);
  DECLARE v_Linea INT;
  DECLARE v_Fin INT DEFAULT 0;
  DECLARE c CURSOR FOR SELECT ID FROM DetalleCompra WHERE IDTransaccion = p_IDTransaccion ORDER BY ID;
  DECLARE CONTINUE HANDLER FOR NOT FOUND SET v_Fin = 1;
  SELECT EstadoCompra, Numero INTO v_Estado, v_Numero FROM Compra
  WHERE IDEntidad = p_IDEntidad AND IDTransaccion = p_IDTransaccion AND Eliminado = 0;
  CASE UPPER(TRIM(IFNULL(p_Operacion, '')))
  WHEN 'NUEVO' THEN
    IF p_IDSucursal IS NULL THEN
      SET v_Mensaje = 'Seleccione la sucursal!';
    ELSE
      SELECT IFNULL(MAX(Numero), 0) + 1 INTO v_Numero FROM Compra WHERE IDEntidad = p_IDEntidad AND IDSucursal = p_IDSucursal;
      INSERT INTO Transaccion (IDEntidad, IDOperacion, IDUsuario, IDSucursal, IDDeposito, IDTerminal)
      VALUES (p_IDEntidad, p_IDOperacion, p_IDUsuario, p_IDSucursal, p_IDDeposito, p_IDTerminal);
      SET v_ID = LAST_INSERT_ID();
      INSERT INTO Compra (IDTransaccion, IDEntidad, Numero, IDSucursal, IDDeposito, Fecha, FechaEntrada, EstadoCompra)
      VALUES (v_ID, p_IDEntidad, v_Numero, p_IDSucursal, p_IDDeposito, NOW(), NOW(), 'NO VALIDO');
      SET v_Procesado = 1, v_Mensaje = 'Registro nuevo';
    END IF;
  WHEN 'GUARDAR' THEN
    IF v_Estado IS NULL OR v_Estado NOT IN ('NO VALIDO', 'PENDIENTE') THEN
      SET v_Mensaje = 'El registro no esta habilitado para su modificacion!';
    ELSE
      SET v_Mensaje = FCompraValidar(p_IDEntidad, p_IDTransaccion, p_IDProveedor, p_IDDepositoOperacion, p_IDTipoComprobante, p_NroComprobante);
      IF v_Mensaje = '' THEN
        DELETE FROM DetalleCompra WHERE IDTransaccion = p_IDTransaccion;
        UPDATE Compra SET IDDeposito = p_IDDepositoOperacion, IDProveedor = p_IDProveedor, IDTipoComprobante = p_IDTipoComprobante,
          NroComprobante = TRIM(p_NroComprobante), Fecha = IFNULL(p_Fecha, IFNULL(p_FechaEntrada, Fecha)),
          FechaEntrada = IFNULL(p_FechaEntrada, FechaEntrada), FechaVencimiento = IFNULL(p_Fecha, FechaEntrada),
          Timbrado = IFNULL(p_NroTimbrado, ''), FechaVencimientoTimbrado = p_VtoTimbrado, Credito = IFNULL(p_Credito, 0),
          Observacion = IFNULL(p_Observacion, ''), Total = 0, TotalImpuesto = 0, TotalDiscriminado = 0, Saldo = 0,
          EstadoCompra = 'PENDIENTE'
        WHERE IDTransaccion = p_IDTransaccion;
        SET v_Procesado = 1, v_Mensaje = 'Registro guardado';
      END IF;
    END IF;
  WHEN 'PROCESAR' THEN
    IF IFNULL(v_Estado, '') <> 'PENDIENTE' THEN
      SET v_Mensaje = 'Solo se puede procesar un registro PENDIENTE!';
    ELSEIF NOT EXISTS (SELECT 1 FROM DetalleCompra WHERE IDTransaccion = p_IDTransaccion) THEN
      SET v_Mensaje = 'El comprobante no tiene productos!';
    ELSE
      SET v_Fin = 0;
      OPEN c;
      lee: LOOP
        FETCH c INTO v_Linea;
        IF v_Fin = 1 THEN LEAVE lee; END IF;
        CALL SpCompraAplicarLinea(p_IDTransaccion, v_Linea);
      END LOOP;
      CLOSE c;
      CALL SpCompraTotalizar(p_IDTransaccion);
      UPDATE Compra SET EstadoCompra = 'PROCESADO' WHERE IDTransaccion = p_IDTransaccion;
      SET v_Procesado = 1, v_Mensaje = 'Registro procesado';
    END IF;
  WHEN 'ANULAR' THEN
    SET v_Mensaje = FCompraAnulable(p_IDEntidad, p_IDTransaccion);
    IF v_Mensaje = '' THEN
      CALL SpCompraAnular(p_IDEntidad, p_IDTransaccion, p_IDUsuario);
      SET v_Procesado = 1, v_Mensaje = 'Registro anulado';
    END IF;
  ELSE
    SET v_Mensaje = 'Operacion no valida!';
  END CASE;
  SELECT v_Procesado AS Procesado, v_Mensaje AS Mensaje, v_ID AS IDTransaccion, v_Numero AS Numero;
END $$

-- frmCompra3: one line of a PENDIENTE purchase (applied by SpCompra2 PROCESAR).
CREATE PROCEDURE SpDetalleCompra2(p_IDEntidad INT, p_IDTransaccion INT, p_IDProducto INT, p_Cantidad DECIMAL(18,3),
  p_Total DECIMAL(18,2), p_PrecioVenta DECIMAL(18,2), p_Operacion VARCHAR(50))
BEGIN
  DECLARE v_Procesado BIT(1) DEFAULT 0;
  DECLARE v_Mensaje VARCHAR(200) DEFAULT '';
  DECLARE v_Linea INT;
  IF NOT EXISTS (SELECT 1 FROM Compra WHERE IDEntidad = p_IDEntidad AND IDTransaccion = p_IDTransaccion AND EstadoCompra = 'PENDIENTE'
                 AND Eliminado = 0) THEN
    SET v_Mensaje = 'El registro no esta habilitado para su modificacion!';
  ELSEIF NOT EXISTS (SELECT 1 FROM Producto WHERE IDEntidad = p_IDEntidad AND ID = p_IDProducto) THEN
    SET v_Mensaje = 'El producto no existe!';
  ELSEIF IFNULL(p_Cantidad, 0) <= 0 THEN
    SET v_Mensaje = 'La cantidad debe ser mayor a cero!';
  ELSEIF UPPER(TRIM(IFNULL(p_Operacion, 'INS'))) <> 'INS' THEN
    SET v_Mensaje = 'Operacion no valida!';
  ELSE
    CALL SpCompraInsertarLinea(p_IDEntidad, p_IDTransaccion, p_IDProducto, NULL, NULL, p_Cantidad, NULL, IFNULL(p_Total, 0),
      p_PrecioVenta, v_Linea);
    CALL SpCompraTotalizar(p_IDTransaccion);
    SET v_Procesado = 1, v_Mensaje = 'Registro guardado';
  END IF;
  SELECT v_Procesado AS Procesado, v_Mensaje AS Mensaje;
END $$

-- frmCompra2 / frmCompra3: the product's current sale price (list 1) and last cost (with tax).
CREATE PROCEDURE SpInformacionProducto(p_IDEntidad INT, p_IDProducto INT)
  SELECT P.ID, P.Descripcion, IFNULL(PLP.Precio, 0) AS Precio, FObtenerCostoProducto(p_IDEntidad, p_IDProducto) AS UltimoCosto,
         P.CostoPromedio
  FROM Producto P
  LEFT JOIN ProductoListaPrecio PLP ON PLP.IDEntidad = P.IDEntidad AND PLP.IDProducto = P.ID AND PLP.IDListaPrecio = 1
  WHERE P.IDEntidad = p_IDEntidad AND P.ID = p_IDProducto $$

-- frmGasto: INS (returns IDTransaccion; the tax lines follow with SpDetalleImpuesto), UPD, DEL (annul).
CREATE PROCEDURE SpGasto(p_IDEntidad INT, p_IDTransaccion INT, p_Numero INT, p_IDTipoComprobante INT, p_Comprobante VARCHAR(50),
  p_Fecha DATETIME, p_IDConcepto INT, p_Observacion VARCHAR(500), p_Total DECIMAL(18,2), p_Credito TINYINT, p_IDProveedor INT,
  p_IDSucursalOperacion INT, p_Operacion VARCHAR(50), p_IDOperacion INT, p_IDUsuario INT, p_IDSucursal INT, p_IDDeposito INT,
  p_IDTerminal INT)
BEGIN
  DECLARE v_Procesado BIT(1) DEFAULT 0;
  DECLARE v_Mensaje VARCHAR(200) DEFAULT '';
  DECLARE v_ID INT DEFAULT p_IDTransaccion;
  DECLARE v_Op VARCHAR(50) DEFAULT UPPER(TRIM(IFNULL(p_Operacion, '')));
  DECLARE v_Numero INT;
  IF v_Op = 'INS' THEN
    IF NOT EXISTS (SELECT 1 FROM Proveedor WHERE IDEntidad = p_IDEntidad AND ID = p_IDProveedor) THEN
      SET v_Mensaje = 'Seleccione un proveedor!';
    ELSEIF NOT EXISTS (SELECT 1 FROM Concepto WHERE IDEntidad = p_IDEntidad AND ID = p_IDConcepto) THEN
      SET v_Mensaje = 'Seleccione un concepto!';
    ELSEIF p_IDTipoComprobante IS NULL THEN
      SET v_Mensaje = 'Seleccione el tipo de comprobante!';
    ELSEIF NULLIF(TRIM(p_Comprobante), '') IS NULL THEN
      SET v_Mensaje = 'Introduzca el numero de comprobante!';
    ELSEIF IFNULL(p_Total, 0) <= 0 THEN
      SET v_Mensaje = 'El total debe ser mayor a cero!';
    ELSE
      SELECT IFNULL(MAX(Numero), 0) + 1 INTO v_Numero FROM Gasto WHERE IDEntidad = p_IDEntidad;
      IF p_Numero IS NOT NULL AND NOT EXISTS (SELECT 1 FROM Gasto WHERE IDEntidad = p_IDEntidad AND Numero = p_Numero) THEN
        SET v_Numero = p_Numero;
      END IF;
      INSERT INTO Transaccion (IDEntidad, IDOperacion, IDUsuario, IDSucursal, IDDeposito, IDTerminal)
      VALUES (p_IDEntidad, p_IDOperacion, p_IDUsuario, p_IDSucursal, p_IDDeposito, p_IDTerminal);
      SET v_ID = LAST_INSERT_ID();
      INSERT INTO Gasto (IDTransaccion, IDEntidad, Numero, IDSucursal, IDTipoComprobante, Comprobante, Fecha, IDConcepto,
        IDProveedor, Credito, Observacion, Total)
      VALUES (v_ID, p_IDEntidad, v_Numero, IFNULL(p_IDSucursalOperacion, p_IDSucursal), p_IDTipoComprobante, TRIM(p_Comprobante),
        IFNULL(p_Fecha, NOW()), p_IDConcepto, p_IDProveedor, IFNULL(p_Credito, 0), IFNULL(p_Observacion, ''), p_Total);
      SET v_Procesado = 1, v_Mensaje = 'Registro guardado';
    END IF;
  ELSEIF NOT EXISTS (SELECT 1 FROM Gasto WHERE IDEntidad = p_IDEntidad AND IDTransaccion = p_IDTransaccion AND Eliminado = 0) THEN
    SET v_Mensaje = 'El registro no existe o esta anulado!';
  ELSEIF v_Op = 'UPD' THEN
    UPDATE Gasto SET Observacion = IFNULL(p_Observacion, Observacion), Comprobante = IFNULL(NULLIF(TRIM(p_Comprobante), ''), Comprobante),
      IDConcepto = IFNULL(p_IDConcepto, IDConcepto), Fecha = IFNULL(p_Fecha, Fecha), Total = IFNULL(NULLIF(p_Total, 0), Total)
    WHERE IDTransaccion = p_IDTransaccion;
    SET v_Procesado = 1, v_Mensaje = 'Registro guardado';
  ELSEIF v_Op IN ('DEL', 'ANULAR') THEN
    UPDATE Gasto SET Eliminado = 1, FechaEliminado = NOW(), IDUsuarioEliminado = p_IDUsuario WHERE IDTransaccion = p_IDTransaccion;
    SET v_Procesado = 1, v_Mensaje = 'Registro anulado';
  ELSE
    SET v_Mensaje = 'Operacion no valida!';
  END IF;
  SELECT v_Procesado AS Procesado, v_Mensaje AS Mensaje, v_ID AS IDTransaccion;
END $$

DELIMITER ;
