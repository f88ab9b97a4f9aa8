-- Sales, restaurant: salons, tables (a pending ticket sits at a table through
-- Ticket.IDMesa, see VTicketMesa), side dishes (Guarnicion, a line's IDGuarnicion), complements
-- (groups of options a product offers, Producto.IDComplemento) and customer orders (Pedido).

CREATE TABLE Salon (
  IDEntidad INT NOT NULL,
  IDSalon INT NOT NULL,
  Descripcion VARCHAR(100) NOT NULL DEFAULT '',
  IDSucursal INT NULL,
  Color INT NOT NULL DEFAULT -1,
  PRIMARY KEY (IDEntidad, IDSalon)
);

CREATE TABLE Mesa (
  IDEntidad INT NOT NULL,
  IDMesa INT NOT NULL,
  Numero INT NOT NULL,
  IDSalon INT NOT NULL,
  Color INT NOT NULL DEFAULT -1,
  Sillas INT NOT NULL DEFAULT 4,
  IDVendedor INT NULL,
  PRIMARY KEY (IDEntidad, IDMesa)
);

CREATE TABLE Guarnicion (
  IDEntidad INT NOT NULL,
  IDGuarnicion INT NOT NULL,
  Descripcion VARCHAR(100) NOT NULL DEFAULT '',
  PRIMARY KEY (IDEntidad, IDGuarnicion)
);

CREATE TABLE Complemento (
  IDEntidad INT NOT NULL,
  IDComplemento INT NOT NULL,
  Descripcion VARCHAR(100) NOT NULL DEFAULT '',
  PRIMARY KEY (IDEntidad, IDComplemento)
);

CREATE TABLE DetalleComplemento (
  IDEntidad INT NOT NULL,
  IDComplemento INT NOT NULL,
  ID INT NOT NULL,
  Descripcion VARCHAR(100) NOT NULL DEFAULT '',
  PRIMARY KEY (IDEntidad, IDComplemento, ID)
);

CREATE TABLE Pedido (
  IDTransaccion INT NOT NULL PRIMARY KEY,
  IDEntidad INT NOT NULL,
  Numero INT NOT NULL,
  Fecha DATETIME NOT NULL,
  FechaEntrada DATETIME NULL,
  IDSucursal INT NULL,
  IDDeposito INT NULL,
  IDTipoComprobante INT NULL,
  Comprobante VARCHAR(50) NOT NULL DEFAULT '',
  IDCliente INT NULL,
  IDVendedor INT NULL,
  Observacion VARCHAR(500) NOT NULL DEFAULT '',
  Anulado BIT(1) NOT NULL DEFAULT 0,
  FechaAnulacion DATETIME NULL,
  IDUsuarioAnulacion INT NULL,
  KEY (IDEntidad, Numero)
);

CREATE TABLE DetallePedido (
  IDEntidad INT NOT NULL,
  IDTransaccion INT NOT NULL,
  ID INT NOT NULL,
  IDProducto INT NOT NULL,
  IDImpuesto INT NOT NULL DEFAULT 1,
  Cantidad DECIMAL(18,3) NOT NULL DEFAULT 0,
  PrecioUnitario DECIMAL(18,2) NOT NULL DEFAULT 0,
  Observacion VARCHAR(500) NOT NULL DEFAULT '',
  PRIMARY KEY (IDTransaccion, ID)
);

CREATE VIEW VSalon AS
  SELECT S.IDEntidad, S.IDSalon, S.IDSalon AS ID, S.Descripcion, S.Descripcion AS Salon, S.IDSucursal,
         IFNULL(U.Descripcion, '') AS Sucursal, S.Color
  FROM Salon S LEFT JOIN Sucursal U ON U.IDEntidad = S.IDEntidad AND U.ID = S.IDSucursal;

CREATE VIEW VMesa AS
  SELECT M.IDEntidad, M.IDMesa, M.IDMesa AS ID, M.Numero, CONCAT('MESA ', M.Numero) AS Descripcion, M.IDSalon,
         IFNULL(S.Descripcion, '') AS Salon, M.Color, M.Sillas, M.IDVendedor, IFNULL(V.Nombres, '') AS Vendedor
  FROM Mesa M
  LEFT JOIN Salon S ON S.IDEntidad = M.IDEntidad AND S.IDSalon = M.IDSalon
  LEFT JOIN Vendedor V ON V.IDEntidad = M.IDEntidad AND V.ID = M.IDVendedor;

CREATE VIEW VGuarnicion AS SELECT IDEntidad, IDGuarnicion, IDGuarnicion AS ID, Descripcion FROM Guarnicion;

CREATE VIEW VComplemento AS SELECT IDEntidad, IDComplemento, IDComplemento AS ID, Descripcion FROM Complemento;

CREATE VIEW VDetalleComplemento AS
  SELECT D.IDEntidad, D.IDComplemento, D.ID, D.Descripcion, C.Descripcion AS Complemento
  FROM DetalleComplemento D JOIN Complemento C ON C.IDEntidad = D.IDEntidad AND C.IDComplemento = D.IDComplemento;

-- Tax included in the price: TotalImpuesto = Total / FactorImpuesto (01_40_impuestos_monedas.sql).
CREATE VIEW VDetallePedido AS
  SELECT D.IDEntidad, D.IDTransaccion, D.ID, D.IDProducto, P.Referencia, P.CodigoBarra, P.Descripcion AS Producto,
         D.Observacion, D.IDImpuesto, I.Descripcion AS Impuesto, D.Cantidad, D.PrecioUnitario,
         ROUND(D.Cantidad * D.PrecioUnitario, 2) AS Total,
         ROUND(IF(I.FactorImpuesto > 0, D.Cantidad * D.PrecioUnitario / I.FactorImpuesto, 0), 2) AS TotalImpuesto,
         ROUND(IF(I.FactorImpuesto > 0, D.Cantidad * D.PrecioUnitario / I.FactorImpuesto, 0), 2) AS TotalIVA,
         ROUND(D.Cantidad * D.PrecioUnitario - IF(I.FactorImpuesto > 0, D.Cantidad * D.PrecioUnitario / I.FactorImpuesto, 0), 2) AS TotalDiscriminado,
         CAST(0 AS DECIMAL(18,2)) AS TotalDescuento
  FROM DetallePedido D
  JOIN Producto P ON P.IDEntidad = D.IDEntidad AND P.ID = D.IDProducto
  LEFT JOIN Impuesto I ON I.IDEntidad = D.IDEntidad AND I.ID = D.IDImpuesto;

CREATE VIEW VPedido AS
  SELECT P.IDEntidad, P.IDTransaccion, P.Numero, P.Fecha, P.FechaEntrada, P.IDSucursal, IFNULL(S.Descripcion, '') AS Sucursal,
         P.IDDeposito, P.IDTipoComprobante, P.Comprobante, P.IDCliente, IFNULL(C.RazonSocial, '') AS Cliente, P.IDVendedor,
         P.Observacion,
         IFNULL((SELECT SUM(D.Total) FROM VDetallePedido D WHERE D.IDTransaccion = P.IDTransaccion), 0) AS Total,
         IFNULL((SELECT SUM(D.TotalImpuesto) FROM VDetallePedido D WHERE D.IDTransaccion = P.IDTransaccion), 0) AS TotalImpuesto,
         IFNULL((SELECT SUM(D.TotalDiscriminado) FROM VDetallePedido D WHERE D.IDTransaccion = P.IDTransaccion), 0) AS TotalDiscriminado,
         P.Anulado, P.Anulado AS Eliminado, P.FechaAnulacion AS FechaEliminacion, IFNULL(UA.Usuario, '') AS UsuarioEliminacion,
         IFNULL(U.Usuario, '') AS Usuario, T.Fecha AS FechaTransaccion
  FROM Pedido P
  JOIN Transaccion T ON T.IDTransaccion = P.IDTransaccion
  LEFT JOIN Sucursal S ON S.IDEntidad = P.IDEntidad AND S.ID = P.IDSucursal
  LEFT JOIN Cliente C ON C.IDEntidad = P.IDEntidad AND C.ID = P.IDCliente
  LEFT JOIN Usuario U ON U.IDEntidad = P.IDEntidad AND U.ID = T.IDUsuario
  LEFT JOIN Usuario UA ON UA.IDEntidad = P.IDEntidad AND UA.ID = P.IDUsuarioAnulacion;

DELIMITER $$

-- frmSalon (RPC).
CREATE PROCEDURE SpSalon(p_IDEntidad INT, p_ID INT, p_Descripcion VARCHAR(100), p_IDSucursal INT, p_Color INT,
  p_Operacion VARCHAR(50), p_IDUsuario INT, p_IDTerminal INT, INOUT p_Mensaje VARCHAR(200), INOUT p_Procesado VARCHAR(5))
BEGIN
  DECLARE v_Op VARCHAR(50) DEFAULT UPPER(TRIM(IFNULL(p_Operacion, '')));
  SET p_Procesado = 'False';
  IF v_Op NOT IN ('INS', 'UPD', 'DEL') THEN
    SET p_Mensaje = 'Operacion no valida!';
  ELSEIF v_Op IN ('UPD', 'DEL') AND NOT EXISTS (SELECT 1 FROM Salon WHERE IDEntidad = p_IDEntidad AND IDSalon = p_ID) THEN
    SET p_Mensaje = 'El registro no existe!';
  ELSEIF v_Op = 'DEL' THEN
    IF EXISTS (SELECT 1 FROM Mesa WHERE IDEntidad = p_IDEntidad AND IDSalon = p_ID) THEN
      SET p_Mensaje = 'El salon tiene mesas, no se puede eliminar!';
    ELSE
      DELETE FROM Salon WHERE IDEntidad = p_IDEntidad AND IDSalon = p_ID;
      SET p_Procesado = 'True', p_Mensaje = 'Registro eliminado!';
    END IF;
  ELSEIF NULLIF(TRIM(p_Descripcion), '') IS NULL THEN
    SET p_Mensaje = 'Debe ingresar una descripcion valida!';
  ELSEIF v_Op = 'INS' THEN
    IF p_ID IS NULL OR EXISTS (SELECT 1 FROM Salon WHERE IDEntidad = p_IDEntidad AND IDSalon = p_ID) THEN
      SET p_ID = (SELECT IFNULL(MAX(IDSalon), 0) + 1 FROM Salon WHERE IDEntidad = p_IDEntidad);
    END IF;
    INSERT INTO Salon (IDEntidad, IDSalon, Descripcion, IDSucursal, Color)
    VALUES (p_IDEntidad, p_ID, TRIM(p_Descripcion), NULLIF(p_IDSucursal, 0), IFNULL(p_Color, -1));
    SET p_Procesado = 'True', p_Mensaje = 'Registro guardado!';
  ELSE
    UPDATE Salon SET Descripcion = TRIM(p_Descripcion), IDSucursal = NULLIF(p_IDSucursal, 0), Color = IFNULL(p_Color, Color)
     WHERE IDEntidad = p_IDEntidad AND IDSalon = p_ID;
    SET p_Procesado = 'True', p_Mensaje = 'Registro guardado!';
  END IF;
END $$

-- frmMesa (RPC). A table number is unique in its salon.
CREATE PROCEDURE SpMesa(p_IDEntidad INT, p_ID INT, p_Numero INT, p_IDSalon INT, p_Color INT, p_Sillas INT, p_IDVendedor INT,
  p_Operacion VARCHAR(50), p_IDUsuario INT, p_IDTerminal INT, INOUT p_Mensaje VARCHAR(200), INOUT p_Procesado VARCHAR(5))
BEGIN
  DECLARE v_Op VARCHAR(50) DEFAULT UPPER(TRIM(IFNULL(p_Operacion, '')));
  SET p_Procesado = 'False';
  IF v_Op NOT IN ('INS', 'UPD', 'DEL') THEN
    SET p_Mensaje = 'Operacion no valida!';
  ELSEIF v_Op IN ('UPD', 'DEL') AND NOT EXISTS (SELECT 1 FROM Mesa WHERE IDEntidad = p_IDEntidad AND IDMesa = p_ID) THEN
    SET p_Mensaje = 'El registro no existe!';
  ELSEIF v_Op = 'DEL' THEN
    IF EXISTS (SELECT 1 FROM Ticket WHERE IDEntidad = p_IDEntidad AND IDMesa = p_ID AND Cancelado = 0 AND Credito = 0 AND Anulado = 0) THEN
      SET p_Mensaje = 'La mesa tiene un ticket abierto, no se puede eliminar!';
    ELSE
      DELETE FROM Mesa WHERE IDEntidad = p_IDEntidad AND IDMesa = p_ID;
      SET p_Procesado = 'True', p_Mensaje = 'Registro eliminado!';
    END IF;
  ELSEIF IFNULL(p_Numero, 0) <= 0 THEN
    SET p_Mensaje = 'Debe ingresar un numero de mesa valido!';
  ELSEIF NOT EXISTS (SELECT 1 FROM Salon WHERE IDEntidad = p_IDEntidad AND IDSalon = p_IDSalon) THEN
    SET p_Mensaje = 'Seleccione un salon valido!';
  ELSEIF EXISTS (SELECT 1 FROM Mesa WHERE IDEntidad = p_IDEntidad AND IDSalon = p_IDSalon AND Numero = p_Numero
                   AND (v_Op = 'INS' OR IDMesa <> p_ID)) THEN
    SET p_Mensaje = 'El numero de mesa ya existe en el salon!';
  ELSEIF v_Op = 'INS' THEN
    IF p_ID IS NULL OR EXISTS (SELECT 1 FROM Mesa WHERE IDEntidad = p_IDEntidad AND IDMesa = p_ID) THEN
      SET p_ID = (SELECT IFNULL(MAX(IDMesa), 0) + 1 FROM Mesa WHERE IDEntidad = p_IDEntidad);
    END IF;
    INSERT INTO Mesa (IDEntidad, IDMesa, Numero, IDSalon, Color, Sillas, IDVendedor)
    VALUES (p_IDEntidad, p_ID, p_Numero, p_IDSalon, IFNULL(p_Color, -1), IFNULL(p_Sillas, 4), NULLIF(p_IDVendedor, 0));
    SET p_Procesado = 'True', p_Mensaje = 'Registro guardado!';
  ELSE
    UPDATE Mesa SET Numero = p_Numero, IDSalon = p_IDSalon, Color = IFNULL(p_Color, Color), Sillas = IFNULL(p_Sillas, Sillas),
           IDVendedor = NULLIF(p_IDVendedor, 0)
     WHERE IDEntidad = p_IDEntidad AND IDMesa = p_ID;
    SET p_Procesado = 'True', p_Mensaje = 'Registro guardado!';
  END IF;
END $$

-- frmGuarnicion: INS (@Descripcion) and DEL (@IDGuarnicion).
CREATE PROCEDURE SpGuarnicion(p_IDEntidad INT, p_Descripcion VARCHAR(100), p_Operacion VARCHAR(50), p_IDGuarnicion INT)
BEGIN
  DECLARE v_Procesado BIT(1) DEFAULT 0;
  DECLARE v_Mensaje VARCHAR(200);
  DECLARE v_Op VARCHAR(50) DEFAULT UPPER(TRIM(IFNULL(p_Operacion, '')));
  IF v_Op = 'INS' THEN
    IF NULLIF(TRIM(p_Descripcion), '') IS NULL THEN
      SET v_Mensaje = 'Debe ingresar una descripcion valida!';
    ELSEIF EXISTS (SELECT 1 FROM Guarnicion WHERE IDEntidad = p_IDEntidad AND Descripcion = TRIM(p_Descripcion)) THEN
      SET v_Mensaje = 'La guarnicion ya existe!';
    ELSE
      INSERT INTO Guarnicion (IDEntidad, IDGuarnicion, Descripcion)
      SELECT p_IDEntidad, IFNULL(MAX(IDGuarnicion), 0) + 1, TRIM(p_Descripcion) FROM Guarnicion WHERE IDEntidad = p_IDEntidad;
      SET v_Procesado = 1, v_Mensaje = 'Registro guardado!';
    END IF;
  ELSEIF v_Op = 'DEL' THEN
    IF NOT EXISTS (SELECT 1 FROM Guarnicion WHERE IDEntidad = p_IDEntidad AND IDGuarnicion = p_IDGuarnicion) THEN
      SET v_Mensaje = 'El registro no existe!';
    ELSE
      DELETE FROM Guarnicion WHERE IDEntidad = p_IDEntidad AND IDGuarnicion = p_IDGuarnicion;
      SET v_Procesado = 1, v_Mensaje = 'Registro eliminado!';
    END IF;
  ELSE
    SET v_Mensaje = 'Operacion no valida!';
  END IF;
  SELECT v_Procesado AS Procesado, v_Mensaje AS Mensaje;
END $$

-- frmComplemento: INS (@Descripcion) and DEL (@IDComplemento, with its options).
CREATE PROCEDURE SpComplemento(p_IDEntidad INT, p_Descripcion VARCHAR(100), p_Operacion VARCHAR(50), p_IDComplemento INT)
BEGIN
  DECLARE v_Procesado BIT(1) DEFAULT 0;
  DECLARE v_Mensaje VARCHAR(200);
  DECLARE v_Op VARCHAR(50) DEFAULT UPPER(TRIM(IFNULL(p_Operacion, '')));
  IF v_Op = 'INS' THEN
    IF NULLIF(TRIM(p_Descripcion), '') IS NULL THEN
      SET v_Mensaje = 'Debe ingresar una descripcion valida!';
    ELSEIF EXISTS (SELECT 1 FROM Complemento WHERE IDEntidad = p_IDEntidad AND Descripcion = TRIM(p_Descripcion)) THEN
      SET v_Mensaje = 'El complemento ya existe!';
    ELSE
      INSERT INTO Complemento (IDEntidad, IDComplemento, Descripcion)
      SELECT p_IDEntidad, IFNULL(MAX(IDComplemento), 0) + 1, TRIM(p_Descripcion) FROM Complemento WHERE IDEntidad = p_IDEntidad;
      SET v_Procesado = 1, v_Mensaje = 'Registro guardado!';
    END IF;
  ELSEIF v_Op = 'DEL' THEN
    IF NOT EXISTS (SELECT 1 FROM Complemento WHERE IDEntidad = p_IDEntidad AND IDComplemento = p_IDComplemento) THEN
      SET v_Mensaje = 'El registro no existe!';
    ELSEIF EXISTS (SELECT 1 FROM Producto WHERE IDEntidad = p_IDEntidad AND IDComplemento = p_IDComplemento) THEN
      SET v_Mensaje = 'El complemento esta asignado a productos, no se puede eliminar!';
    ELSE
      DELETE FROM DetalleComplemento WHERE IDEntidad = p_IDEntidad AND IDComplemento = p_IDComplemento;
      DELETE FROM Complemento WHERE IDEntidad = p_IDEntidad AND IDComplemento = p_IDComplemento;
      SET v_Procesado = 1, v_Mensaje = 'Registro eliminado!';
    END IF;
  ELSE
    SET v_Mensaje = 'Operacion no valida!';
  END IF;
  SELECT v_Procesado AS Procesado, v_Mensaje AS Mensaje;
END $$

-- frmComplemento: INS (one more option of a complement) and DEL (@ID, one option).
CREATE PROCEDURE SpDetalleComplemento(p_IDEntidad INT, p_Descripcion VARCHAR(100), p_IDComplemento INT, p_Operacion VARCHAR(50),
  p_ID INT)
BEGIN
  DECLARE v_Procesado BIT(1) DEFAULT 0;
  DECLARE v_Mensaje VARCHAR(200);
  IF UPPER(TRIM(IFNULL(p_Operacion, 'INS'))) = 'DEL' THEN
    IF NOT EXISTS (SELECT 1 FROM DetalleComplemento WHERE IDEntidad = p_IDEntidad AND IDComplemento = p_IDComplemento AND ID = p_ID) THEN
      SET v_Mensaje = 'El registro no existe!';
    ELSE
      DELETE FROM DetalleComplemento WHERE IDEntidad = p_IDEntidad AND IDComplemento = p_IDComplemento AND ID = p_ID;
      SET v_Procesado = 1, v_Mensaje = 'Registro eliminado!';
    END IF;
  ELSEIF UPPER(TRIM(IFNULL(p_Operacion, 'INS'))) <> 'INS' THEN
    SET v_Mensaje = 'Operacion no valida!';
  ELSEIF NOT EXISTS (SELECT 1 FROM Complemento WHERE IDEntidad = p_IDEntidad AND IDComplemento = p_IDComplemento) THEN
    SET v_Mensaje = 'Seleccione un complemento!';
  ELSEIF NULLIF(TRIM(p_Descripcion), '') IS NULL THEN
    SET v_Mensaje = 'Debe ingresar una descripcion valida!';
  ELSE
    INSERT INTO DetalleComplemento (IDEntidad, IDComplemento, ID, Descripcion)
    SELECT p_IDEntidad, p_IDComplemento, IFNULL(MAX(ID), 0) + 1, TRIM(p_Descripcion)
    FROM DetalleComplemento WHERE IDEntidad = p_IDEntidad AND IDComplemento = p_IDComplemento;
    SET v_Procesado = 1, v_Mensaje = 'Registro guardado!';
  END IF;
  SELECT v_Procesado AS Procesado, v_Mensaje AS Mensaje;
END $$

-- frmPedido: ANULAR (RPC).
CREATE PROCEDURE SpPedido(p_IDEntidad INT, p_IDTransaccion INT, p_Operacion VARCHAR(50), p_IDUsuario INT, p_IDSucursal INT,
  p_IDDeposito INT, p_IDTerminal INT, INOUT p_Mensaje VARCHAR(200), INOUT p_Procesado VARCHAR(5))
BEGIN
  SET p_Procesado = 'False';
  IF UPPER(TRIM(IFNULL(p_Operacion, ''))) <> 'ANULAR' THEN
    SET p_Mensaje = 'Operacion no valida!';
  ELSEIF NOT EXISTS (SELECT 1 FROM Pedido WHERE IDEntidad = p_IDEntidad AND IDTransaccion = p_IDTransaccion) THEN
    SET p_Mensaje = 'El pedido no existe!';
  ELSEIF EXISTS (SELECT 1 FROM Pedido WHERE IDTransaccion = p_IDTransaccion AND Anulado = 1) THEN
    SET p_Mensaje = 'El pedido ya esta anulado!';
  ELSE
    UPDATE Pedido SET Anulado = 1, FechaAnulacion = NOW(), IDUsuarioAnulacion = p_IDUsuario WHERE IDTransaccion = p_IDTransaccion;
    SET p_Procesado = 'True', p_Mensaje = 'Pedido anulado!';
  END IF;
END $$

-- frmPedido: the lines of an order (INS, DEL, MAS, MENOS, CANTIDAD, OBS); @IDProducto picks the line.
CREATE PROCEDURE SpDetallePedido(p_IDEntidad INT, p_IDTransaccion INT, p_IDProducto INT, p_Operacion VARCHAR(50),
  p_Cantidad DECIMAL(18,3), p_Observacion VARCHAR(500), p_PrecioUnitario DECIMAL(18,2), p_IDUsuario INT, p_IDSucursal INT,
  p_IDDeposito INT, p_IDTerminal INT)
BEGIN
  DECLARE v_Procesado BIT(1) DEFAULT 0;
  DECLARE v_Mensaje VARCHAR(200);
  DECLARE v_Op VARCHAR(50) DEFAULT UPPER(TRIM(IFNULL(p_Operacion, '')));
  DECLARE v_ID INT;
  SET v_ID = (SELECT MAX(ID) FROM DetallePedido WHERE IDTransaccion = p_IDTransaccion AND IDProducto = p_IDProducto);
  body: BEGIN
    IF NOT EXISTS (SELECT 1 FROM Pedido WHERE IDEntidad = p_IDEntidad AND IDTransaccion = p_IDTransaccion) THEN
      SET v_Mensaje = 'El pedido no existe, guarde primero el pedido!'; LEAVE body;
    END IF;
    IF EXISTS (SELECT 1 FROM Pedido WHERE IDTransaccion = p_IDTransaccion AND Anulado = 1) THEN
      SET v_Mensaje = 'El pedido esta anulado!'; LEAVE body;
    END IF;
    IF v_Op = 'INS' THEN
      IF NOT EXISTS (SELECT 1 FROM Producto WHERE IDEntidad = p_IDEntidad AND ID = p_IDProducto) THEN
        SET v_Mensaje = 'Producto no encontrado!'; LEAVE body;
      END IF;
      IF IFNULL(p_Cantidad, 0) <= 0 THEN SET v_Mensaje = 'Cantidad no valida!'; LEAVE body; END IF;
      INSERT INTO DetallePedido (IDEntidad, IDTransaccion, ID, IDProducto, IDImpuesto, Cantidad, PrecioUnitario)
      SELECT p_IDEntidad, p_IDTransaccion,
             (SELECT IFNULL(MAX(ID), 0) + 1 FROM DetallePedido WHERE IDTransaccion = p_IDTransaccion), P.ID, P.IDImpuesto,
             p_Cantidad, IF(IFNULL(p_PrecioUnitario, 0) <> 0, p_PrecioUnitario,
               IFNULL((SELECT Precio FROM ProductoListaPrecio WHERE IDEntidad = p_IDEntidad AND IDProducto = P.ID
                       AND IDListaPrecio = 1), 0))
      FROM Producto P WHERE P.IDEntidad = p_IDEntidad AND P.ID = p_IDProducto;
    ELSEIF v_ID IS NULL THEN
      SET v_Mensaje = 'El producto no esta en el pedido!'; LEAVE body;
    ELSEIF v_Op = 'DEL' OR (v_Op = 'MENOS' AND (SELECT Cantidad FROM DetallePedido WHERE IDTransaccion = p_IDTransaccion AND ID = v_ID) <= 1) THEN
      DELETE FROM DetallePedido WHERE IDTransaccion = p_IDTransaccion AND ID = v_ID;
    ELSEIF v_Op IN ('MAS', 'MENOS') THEN
      UPDATE DetallePedido SET Cantidad = Cantidad + IF(v_Op = 'MAS', 1, -1) WHERE IDTransaccion = p_IDTransaccion AND ID = v_ID;
    ELSEIF v_Op = 'CANTIDAD' THEN
      IF IFNULL(p_Cantidad, 0) <= 0 THEN SET v_Mensaje = 'Cantidad no valida!'; LEAVE body; END IF;
      UPDATE DetallePedido SET Cantidad = p_Cantidad WHERE IDTransaccion = p_IDTransaccion AND ID = v_ID;
    ELSEIF v_Op = 'OBS' THEN
      UPDATE DetallePedido SET Observacion = IFNULL(p_Observacion, '') WHERE IDTransaccion = p_IDTransaccion AND ID = v_ID;
    ELSE
      SET v_Mensaje = 'Operacion no valida!'; LEAVE body;
    END IF;
    SET v_Procesado = 1, v_Mensaje = 'Registro guardado!';
  END body;
  SELECT v_Procesado AS Procesado, v_Mensaje AS Mensaje;
END $$

DELIMITER ;
