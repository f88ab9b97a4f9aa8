-- Sales, people: customer types, customers, vendors, staff (the person who serves a line,
-- frmPersonal) and delivery riders. The sale screen's default customer ("consumidor final") is the
-- one with Predeterminado = 1 (ID 1 in the demo: ocxTicket highlights every other customer, and a
-- credit invoice refuses its RUC "XXX").

CREATE TABLE TipoCliente (
  IDEntidad INT NOT NULL,
  ID INT NOT NULL,
  Descripcion VARCHAR(100) NOT NULL DEFAULT '',
  Estado BIT(1) NOT NULL DEFAULT 1,
  PRIMARY KEY (IDEntidad, ID)
);

CREATE TABLE Vendedor (
  IDEntidad INT NOT NULL,
  ID INT NOT NULL,
  Nombres VARCHAR(200) NOT NULL DEFAULT '',
  NroDocumento VARCHAR(50) NOT NULL DEFAULT '',
  Celular VARCHAR(100) NOT NULL DEFAULT '',
  Direccion VARCHAR(200) NOT NULL DEFAULT '',
  Email VARCHAR(200) NOT NULL DEFAULT '',
  Referencia VARCHAR(50) NOT NULL DEFAULT '',
  Estado BIT(1) NOT NULL DEFAULT 1,
  PRIMARY KEY (IDEntidad, ID)
);

CREATE TABLE Cliente (
  IDEntidad INT NOT NULL,
  ID INT NOT NULL,
  RazonSocial VARCHAR(200) NOT NULL DEFAULT '',
  RUC VARCHAR(50) NOT NULL DEFAULT '',
  CI BIT(1) NOT NULL DEFAULT 0,                 -- the RUC is an identity card number
  Referencia VARCHAR(50) NOT NULL DEFAULT '',
  Telefono VARCHAR(100) NOT NULL DEFAULT '',
  Celular VARCHAR(100) NOT NULL DEFAULT '',
  Direccion VARCHAR(200) NOT NULL DEFAULT '',
  Email VARCHAR(200) NOT NULL DEFAULT '',
  FechaNacimiento DATETIME NULL,
  Predeterminado BIT(1) NOT NULL DEFAULT 0,
  IDListaPrecio INT NULL,
  IDTipoCliente INT NULL,
  IDVendedor INT NULL,
  PlazoCredito INT NOT NULL DEFAULT 0,          -- days; > 0 makes the customer a credit customer
  Descuento DECIMAL(18,4) NOT NULL DEFAULT 0,
  IVAExento BIT(1) NOT NULL DEFAULT 0,          -- his ticket lines take the exempt tax
  Estado BIT(1) NOT NULL DEFAULT 1,
  FechaAlta DATETIME NOT NULL DEFAULT CURRENT_TIMESTAMP,
  PRIMARY KEY (IDEntidad, ID),
  KEY (IDEntidad, RUC)
);

CREATE TABLE Personal (
  IDEntidad INT NOT NULL,
  ID INT NOT NULL,
  Nombres VARCHAR(200) NOT NULL DEFAULT '',
  NroDocumento VARCHAR(50) NOT NULL DEFAULT '',
  Celular VARCHAR(100) NOT NULL DEFAULT '',
  Direccion VARCHAR(200) NOT NULL DEFAULT '',
  Codigo VARCHAR(50) NOT NULL DEFAULT '',
  Estado BIT(1) NOT NULL DEFAULT 1,
  PRIMARY KEY (IDEntidad, ID)
);

CREATE TABLE Delivery (
  IDEntidad INT NOT NULL,
  ID INT NOT NULL,
  Nombres VARCHAR(200) NOT NULL DEFAULT '',
  NroDocumento VARCHAR(50) NOT NULL DEFAULT '',
  Celular VARCHAR(100) NOT NULL DEFAULT '',
  Email VARCHAR(200) NOT NULL DEFAULT '',
  Codigo VARCHAR(50) NOT NULL DEFAULT '',
  Estado BIT(1) NOT NULL DEFAULT 1,
  PRIMARY KEY (IDEntidad, ID)
);

CREATE VIEW VTipoCliente AS SELECT IDEntidad, ID, Descripcion, Estado FROM TipoCliente;

CREATE VIEW VVendedor AS
  SELECT IDEntidad, ID, Nombres, Nombres AS Vendedor, Nombres AS RazonSocial, NroDocumento, Celular, Direccion, Email,
         Referencia, Referencia AS Codigo, Estado
  FROM Vendedor;

CREATE VIEW VCliente AS
  SELECT C.IDEntidad, C.ID, C.RazonSocial, C.RazonSocial AS Cliente, C.RUC, C.CI, C.Referencia, C.Telefono, C.Celular,
         C.Direccion, C.Email, C.FechaNacimiento, C.Predeterminado, C.IDListaPrecio, IFNULL(L.Descripcion, '') AS ListaPrecio,
         C.IDTipoCliente, IFNULL(T.Descripcion, '') AS TipoCliente, C.IDVendedor, IFNULL(V.Nombres, '') AS Vendedor,
         C.PlazoCredito, IF(C.PlazoCredito > 0, 'CREDITO', 'CONTADO') AS Condicion, C.Descuento, C.IVAExento, C.Estado
  FROM Cliente C
  LEFT JOIN ListaPrecio L ON L.IDEntidad = C.IDEntidad AND L.ID = C.IDListaPrecio
  LEFT JOIN TipoCliente T ON T.IDEntidad = C.IDEntidad AND T.ID = C.IDTipoCliente
  LEFT JOIN Vendedor V ON V.IDEntidad = C.IDEntidad AND V.ID = C.IDVendedor;

CREATE VIEW VPersonal AS
  SELECT IDEntidad, ID, ID AS IDPersonal, Nombres, Nombres AS Personal, NroDocumento, Celular, Direccion, Codigo, Estado
  FROM Personal;

CREATE VIEW VDelivery AS
  SELECT IDEntidad, ID, Nombres, NroDocumento, Celular, Email, Codigo, Estado FROM Delivery;

DELIMITER $$

-- frmCliente (INS / UPD) and frmClienteSeleccionar (DEL), RPC.
CREATE PROCEDURE SpCliente(p_IDEntidad INT, p_ID INT, p_RazonSocial VARCHAR(200), p_RUC VARCHAR(50), p_CI TINYINT,
  p_Referencia VARCHAR(50), p_Operacion VARCHAR(50), p_Telefono VARCHAR(100), p_Direccion VARCHAR(200),
  p_Email VARCHAR(200), p_FechaNacimiento DATETIME, p_Predeterminado TINYINT, p_IDListaPrecio INT, p_IDTipoCliente INT,
  p_IDVendedor INT, p_PlazoCredito INT, p_Descuento DECIMAL(18,4), p_IVAExento TINYINT, p_IDUsuario INT, p_IDTerminal INT,
  INOUT p_Mensaje VARCHAR(200), INOUT p_Procesado VARCHAR(5))
BEGIN
  DECLARE v_Op VARCHAR(50) DEFAULT UPPER(TRIM(IFNULL(p_Operacion, '')));
  SET p_Procesado = 'False', p_RUC = TRIM(IFNULL(p_RUC, '')), p_IDListaPrecio = NULLIF(p_IDListaPrecio, 0),
      p_IDTipoCliente = NULLIF(p_IDTipoCliente, 0), p_IDVendedor = NULLIF(p_IDVendedor, 0);
  IF v_Op NOT IN ('INS', 'UPD', 'DEL') THEN
    SET p_Mensaje = 'Operacion no valida!';
  ELSEIF v_Op IN ('UPD', 'DEL') AND NOT EXISTS (SELECT 1 FROM Cliente WHERE IDEntidad = p_IDEntidad AND ID = p_ID) THEN
    SET p_Mensaje = 'El registro no existe!';
  ELSEIF v_Op = 'DEL' THEN
    IF EXISTS (SELECT 1 FROM Cliente WHERE IDEntidad = p_IDEntidad AND ID = p_ID AND Predeterminado = 1) THEN
      SET p_Mensaje = 'No se puede eliminar el cliente predeterminado!';
    ELSEIF EXISTS (SELECT 1 FROM Ticket WHERE IDEntidad = p_IDEntidad AND IDCliente = p_ID)
        OR EXISTS (SELECT 1 FROM Venta WHERE IDEntidad = p_IDEntidad AND IDCliente = p_ID) THEN
      SET p_Mensaje = 'El cliente tiene movimientos, no se puede eliminar!';
    ELSE
      DELETE FROM Cliente WHERE IDEntidad = p_IDEntidad AND ID = p_ID;
      SET p_Procesado = 'True', p_Mensaje = 'Registro eliminado!';
    END IF;
  ELSEIF NULLIF(TRIM(p_RazonSocial), '') IS NULL OR p_RUC = '' THEN
    SET p_Mensaje = 'Debe ingresar la razon social y el RUC!';
  ELSEIF EXISTS (SELECT 1 FROM Cliente WHERE IDEntidad = p_IDEntidad AND RUC = p_RUC AND (v_Op = 'INS' OR ID <> p_ID)) THEN
    SET p_Mensaje = 'Ya existe un cliente con ese RUC!';
  ELSE
    IF IFNULL(p_Predeterminado, 0) = 1 THEN
      UPDATE Cliente SET Predeterminado = 0 WHERE IDEntidad = p_IDEntidad AND Predeterminado = 1;
    END IF;
    IF v_Op = 'INS' THEN
      IF p_ID IS NULL OR EXISTS (SELECT 1 FROM Cliente WHERE IDEntidad = p_IDEntidad AND ID = p_ID) THEN
        SET p_ID = (SELECT IFNULL(MAX(ID), 0) + 1 FROM Cliente WHERE IDEntidad = p_IDEntidad);
      END IF;
      INSERT INTO Cliente (IDEntidad, ID, RazonSocial, RUC, CI, Referencia, Telefono, Direccion, Email, FechaNacimiento,
                           Predeterminado, IDListaPrecio, IDTipoCliente, IDVendedor, PlazoCredito, Descuento, IVAExento)
      VALUES (p_IDEntidad, p_ID, TRIM(p_RazonSocial), p_RUC, IFNULL(p_CI, 0), IFNULL(p_Referencia, ''), IFNULL(p_Telefono, ''),
              IFNULL(p_Direccion, ''), IFNULL(p_Email, ''), p_FechaNacimiento, IFNULL(p_Predeterminado, 0), p_IDListaPrecio,
              p_IDTipoCliente, p_IDVendedor, IFNULL(p_PlazoCredito, 0), IFNULL(p_Descuento, 0), IFNULL(p_IVAExento, 0));
    ELSE
      UPDATE Cliente SET RazonSocial = TRIM(p_RazonSocial), RUC = p_RUC, CI = IFNULL(p_CI, CI),
             Referencia = IFNULL(p_Referencia, Referencia), Telefono = IFNULL(p_Telefono, Telefono),
             Direccion = IFNULL(p_Direccion, Direccion), Email = IFNULL(p_Email, Email), FechaNacimiento = p_FechaNacimiento,
             Predeterminado = IFNULL(p_Predeterminado, Predeterminado), IDListaPrecio = p_IDListaPrecio,
             IDTipoCliente = p_IDTipoCliente, IDVendedor = p_IDVendedor, PlazoCredito = IFNULL(p_PlazoCredito, 0),
             Descuento = IFNULL(p_Descuento, 0), IVAExento = IFNULL(p_IVAExento, IVAExento)
       WHERE IDEntidad = p_IDEntidad AND ID = p_ID;
    END IF;
    SET p_Procesado = 'True', p_Mensaje = 'Registro guardado!';
  END IF;
END $$

-- frmClienteSeleccionar: customers whose name, RUC or reference holds the text; an administrator
-- also sees the inactive ones.
CREATE PROCEDURE SpClienteListar(p_IDEntidad INT, p_Busqueda VARCHAR(200), p_Administrador TINYINT, p_TipoLicencia VARCHAR(50))
BEGIN
  DECLARE v_Busqueda VARCHAR(202) DEFAULT CONCAT('%', IFNULL(TRIM(p_Busqueda), ''), '%');
  SELECT ID, RazonSocial, RUC, Referencia, Telefono, Direccion, TipoCliente, ListaPrecio, Condicion, Estado
  FROM VCliente
  WHERE IDEntidad = p_IDEntidad AND (Estado = 1 OR IFNULL(p_Administrador, 0) = 1)
    AND (RazonSocial LIKE v_Busqueda OR RUC LIKE v_Busqueda OR Referencia LIKE v_Busqueda)
  ORDER BY RazonSocial;
END $$

-- frmNuevoCliente: a customer from the taxpayer register (found by RUC when he already exists).
CREATE PROCEDURE SpImportarClientes(p_IDEntidad INT, p_Referencia VARCHAR(50), p_RUC VARCHAR(50),
  p_RazonSocial VARCHAR(200), p_IDUsuario INT)
BEGIN
  DECLARE v_Procesado BIT(1) DEFAULT 0;
  DECLARE v_Mensaje VARCHAR(200);
  DECLARE v_ID INT;
  SET p_RUC = TRIM(IFNULL(p_RUC, ''));
  SET v_ID = (SELECT MIN(ID) FROM Cliente WHERE IDEntidad = p_IDEntidad AND RUC = p_RUC);
  IF p_RUC = '' OR NULLIF(TRIM(p_RazonSocial), '') IS NULL THEN
    SET v_Mensaje = 'Debe ingresar la razon social y el RUC!';
  ELSEIF v_ID IS NOT NULL THEN
    SET v_Procesado = 1, v_Mensaje = 'El cliente ya existe';
  ELSE
    SET v_ID = (SELECT IFNULL(MAX(ID), 0) + 1 FROM Cliente WHERE IDEntidad = p_IDEntidad);
    INSERT INTO Cliente (IDEntidad, ID, RazonSocial, RUC, Referencia, IDListaPrecio)
    VALUES (p_IDEntidad, v_ID, TRIM(p_RazonSocial), p_RUC, IFNULL(p_Referencia, ''),
            (SELECT MIN(ID) FROM ListaPrecio WHERE IDEntidad = p_IDEntidad AND Predeterminado = 1));
    SET v_Procesado = 1, v_Mensaje = 'Cliente registrado!';
  END IF;
  SELECT v_Procesado AS Procesado, v_Mensaje AS Mensaje, v_ID AS IDCliente;
END $$

-- frmVendedor (INS / UPD / DEL) and frmVendedorSeleccionar (DEL), RPC.
CREATE PROCEDURE SpVendedor(p_IDEntidad INT, p_ID INT, p_Nombres VARCHAR(200), p_NroDocumento VARCHAR(50),
  p_Celular VARCHAR(100), p_Direccion VARCHAR(200), p_Email VARCHAR(200), p_Referencia VARCHAR(50), p_Estado TINYINT,
  p_Operacion VARCHAR(50), p_IDUsuario INT, p_IDTerminal INT, INOUT p_Mensaje VARCHAR(200), INOUT p_Procesado VARCHAR(5))
BEGIN
  DECLARE v_Op VARCHAR(50) DEFAULT UPPER(TRIM(IFNULL(p_Operacion, '')));
  SET p_Procesado = 'False';
  IF v_Op NOT IN ('INS', 'UPD', 'DEL') THEN
    SET p_Mensaje = 'Operacion no valida!';
  ELSEIF v_Op IN ('UPD', 'DEL') AND NOT EXISTS (SELECT 1 FROM Vendedor WHERE IDEntidad = p_IDEntidad AND ID = p_ID) THEN
    SET p_Mensaje = 'El registro no existe!';
  ELSEIF v_Op = 'DEL' THEN
    IF EXISTS (SELECT 1 FROM Ticket WHERE IDEntidad = p_IDEntidad AND IDVendedor = p_ID) THEN
      SET p_Mensaje = 'El vendedor tiene ventas, no se puede eliminar! Desactivelo.';
    ELSE
      UPDATE Cliente SET IDVendedor = NULL WHERE IDEntidad = p_IDEntidad AND IDVendedor = p_ID;
      DELETE FROM Vendedor WHERE IDEntidad = p_IDEntidad AND ID = p_ID;
      SET p_Procesado = 'True', p_Mensaje = 'Registro eliminado!';
    END IF;
  ELSEIF NULLIF(TRIM(p_Nombres), '') IS NULL THEN
    SET p_Mensaje = 'Debe ingresar el nombre del vendedor!';
  ELSEIF v_Op = 'INS' THEN
    IF p_ID IS NULL OR EXISTS (SELECT 1 FROM Vendedor WHERE IDEntidad = p_IDEntidad AND ID = p_ID) THEN
      SET p_ID = (SELECT IFNULL(MAX(ID), 0) + 1 FROM Vendedor WHERE IDEntidad = p_IDEntidad);
    END IF;
    INSERT INTO Vendedor (IDEntidad, ID, Nombres, NroDocumento, Celular, Direccion, Email, Referencia, Estado)
    VALUES (p_IDEntidad, p_ID, TRIM(p_Nombres), IFNULL(p_NroDocumento, ''), IFNULL(p_Celular, ''), IFNULL(p_Direccion, ''),
            IFNULL(p_Email, ''), IFNULL(p_Referencia, ''), IFNULL(p_Estado, 1));
    SET p_Procesado = 'True', p_Mensaje = 'Registro guardado!';
  ELSE
    UPDATE Vendedor SET Nombres = TRIM(p_Nombres), NroDocumento = IFNULL(p_NroDocumento, NroDocumento),
           Celular = IFNULL(p_Celular, Celular), Direccion = IFNULL(p_Direccion, Direccion), Email = IFNULL(p_Email, Email),
           Referencia = IFNULL(p_Referencia, Referencia), Estado = IFNULL(p_Estado, Estado)
     WHERE IDEntidad = p_IDEntidad AND ID = p_ID;
    SET p_Procesado = 'True', p_Mensaje = 'Registro guardado!';
  END IF;
END $$

CREATE PROCEDURE SpVendedorListar(p_IDEntidad INT, p_Busqueda VARCHAR(200), p_Administrador TINYINT)
BEGIN
  DECLARE v_Busqueda VARCHAR(202) DEFAULT CONCAT('%', IFNULL(TRIM(p_Busqueda), ''), '%');
  SELECT ID, Nombres, NroDocumento, Referencia, Celular, Estado
  FROM Vendedor
  WHERE IDEntidad = p_IDEntidad AND (Estado = 1 OR IFNULL(p_Administrador, 0) = 1)
    AND (Nombres LIKE v_Busqueda OR NroDocumento LIKE v_Busqueda OR Referencia LIKE v_Busqueda)
  ORDER BY Nombres;
END $$

-- frmPersonal (RPC).
CREATE PROCEDURE SpPersonal(p_IDEntidad INT, p_IDPersonal INT, p_Nombres VARCHAR(200), p_NroDocumento VARCHAR(50),
  p_Celular VARCHAR(100), p_Direccion VARCHAR(200), p_Codigo VARCHAR(50), p_Estado TINYINT, p_Operacion VARCHAR(50),
  p_IDUsuario INT, p_IDTerminal INT, INOUT p_Mensaje VARCHAR(200), INOUT p_Procesado VARCHAR(5))
BEGIN
  DECLARE v_Op VARCHAR(50) DEFAULT UPPER(TRIM(IFNULL(p_Operacion, '')));
  SET p_Procesado = 'False';
  IF v_Op NOT IN ('INS', 'UPD', 'DEL') THEN
    SET p_Mensaje = 'Operacion no valida!';
  ELSEIF v_Op IN ('UPD', 'DEL') AND NOT EXISTS (SELECT 1 FROM Personal WHERE IDEntidad = p_IDEntidad AND ID = p_IDPersonal) THEN
    SET p_Mensaje = 'El registro no existe!';
  ELSEIF v_Op = 'DEL' THEN
    IF EXISTS (SELECT 1 FROM DetalleTicket WHERE IDEntidad = p_IDEntidad AND IDPersonal = p_IDPersonal) THEN
      SET p_Mensaje = 'El personal tiene ventas, no se puede eliminar! Desactivelo.';
    ELSE
      DELETE FROM Personal WHERE IDEntidad = p_IDEntidad AND ID = p_IDPersonal;
      SET p_Procesado = 'True', p_Mensaje = 'Registro eliminado!';
    END IF;
  ELSEIF NULLIF(TRIM(p_Nombres), '') IS NULL THEN
    SET p_Mensaje = 'Debe ingresar el nombre!';
  ELSEIF v_Op = 'INS' THEN
    IF p_IDPersonal IS NULL OR EXISTS (SELECT 1 FROM Personal WHERE IDEntidad = p_IDEntidad AND ID = p_IDPersonal) THEN
      SET p_IDPersonal = (SELECT IFNULL(MAX(ID), 0) + 1 FROM Personal WHERE IDEntidad = p_IDEntidad);
    END IF;
    INSERT INTO Personal (IDEntidad, ID, Nombres, NroDocumento, Celular, Direccion, Codigo, Estado)
    VALUES (p_IDEntidad, p_IDPersonal, TRIM(p_Nombres), IFNULL(p_NroDocumento, ''), IFNULL(p_Celular, ''),
            IFNULL(p_Direccion, ''), IFNULL(p_Codigo, ''), IFNULL(p_Estado, 1));
    SET p_Procesado = 'True', p_Mensaje = 'Registro guardado!';
  ELSE
    UPDATE Personal SET Nombres = TRIM(p_Nombres), NroDocumento = IFNULL(p_NroDocumento, NroDocumento),
           Celular = IFNULL(p_Celular, Celular), Direccion = IFNULL(p_Direccion, Direccion), Codigo = IFNULL(p_Codigo, Codigo),
           Estado = IFNULL(p_Estado, Estado)
     WHERE IDEntidad = p_IDEntidad AND ID = p_IDPersonal;
    SET p_Procesado = 'True', p_Mensaje = 'Registro guardado!';
  END IF;
END $$

-- frmDelivery (RPC).
CREATE PROCEDURE SpDelivery(p_IDEntidad INT, p_ID INT, p_Nombres VARCHAR(200), p_NroDocumento VARCHAR(50),
  p_Celular VARCHAR(100), p_Email VARCHAR(200), p_Estado TINYINT, p_Codigo VARCHAR(50), p_Operacion VARCHAR(50),
  p_IDUsuario INT, p_IDTerminal INT, INOUT p_Mensaje VARCHAR(200), INOUT p_Procesado VARCHAR(5))
BEGIN
  DECLARE v_Op VARCHAR(50) DEFAULT UPPER(TRIM(IFNULL(p_Operacion, '')));
  SET p_Procesado = 'False';
  IF v_Op NOT IN ('INS', 'UPD', 'DEL') THEN
    SET p_Mensaje = 'Operacion no valida!';
  ELSEIF v_Op IN ('UPD', 'DEL') AND NOT EXISTS (SELECT 1 FROM Delivery WHERE IDEntidad = p_IDEntidad AND ID = p_ID) THEN
    SET p_Mensaje = 'El registro no existe!';
  ELSEIF v_Op = 'DEL' THEN
    IF EXISTS (SELECT 1 FROM Ticket WHERE IDEntidad = p_IDEntidad AND IDDelivery = p_ID) THEN
      SET p_Mensaje = 'El delivery tiene tickets asignados, no se puede eliminar! Desactivelo.';
    ELSE
      DELETE FROM Delivery WHERE IDEntidad = p_IDEntidad AND ID = p_ID;
      SET p_Procesado = 'True', p_Mensaje = 'Registro eliminado!';
    END IF;
  ELSEIF NULLIF(TRIM(p_Nombres), '') IS NULL THEN
    SET p_Mensaje = 'Debe ingresar el nombre!';
  ELSEIF v_Op = 'INS' THEN
    IF p_ID IS NULL OR EXISTS (SELECT 1 FROM Delivery WHERE IDEntidad = p_IDEntidad AND ID = p_ID) THEN
      SET p_ID = (SELECT IFNULL(MAX(ID), 0) + 1 FROM Delivery WHERE IDEntidad = p_IDEntidad);
    END IF;
    INSERT INTO Delivery (IDEntidad, ID, Nombres, NroDocumento, Celular, Email, Codigo, Estado)
    VALUES (p_IDEntidad, p_ID, TRIM(p_Nombres), IFNULL(p_NroDocumento, ''), IFNULL(p_Celular, ''), IFNULL(p_Email, ''),
            IFNULL(p_Codigo, ''), IFNULL(p_Estado, 1));
    SET p_Procesado = 'True', p_Mensaje = 'Registro guardado!';
  ELSE
    UPDATE Delivery SET Nombres = TRIM(p_Nombres), NroDocumento = IFNULL(p_NroDocumento, NroDocumento),
           Celular = IFNULL(p_Celular, Celular), Email = IFNULL(p_Email, Email), Codigo = IFNULL(p_Codigo, Codigo),
           Estado = IFNULL(p_Estado, Estado)
     WHERE IDEntidad = p_IDEntidad AND ID = p_ID;
    SET p_Procesado = 'True', p_Mensaje = 'Registro guardado!';
  END IF;
END $$

DELIMITER ;

DELIMITER $$

-- frmTipoCliente (RPC): INS / UPD / DEL of a customer type; one that customers have is not deleted.
CREATE PROCEDURE SpTipoCliente(p_IDEntidad INT, p_ID INT, p_Descripcion VARCHAR(100), p_Operacion VARCHAR(50),
  INOUT p_Mensaje VARCHAR(200), INOUT p_Procesado VARCHAR(5), p_IDUsuario INT, p_IDTerminal INT)
proc: BEGIN
  DECLARE v_Op VARCHAR(50) DEFAULT UPPER(TRIM(IFNULL(p_Operacion, '')));
  DECLARE v_Existe INT DEFAULT (SELECT COUNT(*) FROM TipoCliente WHERE IDEntidad = p_IDEntidad AND ID = p_ID);
  SET p_Procesado = 'False';
  IF v_Op NOT IN ('INS', 'UPD', 'DEL') THEN SET p_Mensaje = 'Operacion no valida!'; LEAVE proc; END IF;
  IF v_Op IN ('UPD', 'DEL') AND v_Existe = 0 THEN SET p_Mensaje = 'El registro no existe!'; LEAVE proc; END IF;
  IF v_Op = 'DEL' THEN
    IF EXISTS (SELECT 1 FROM Cliente WHERE IDEntidad = p_IDEntidad AND IDTipoCliente = p_ID) THEN
      SET p_Mensaje = 'El tipo de cliente esta asignado a clientes, no se puede eliminar!'; LEAVE proc;
    END IF;
    DELETE FROM TipoCliente WHERE IDEntidad = p_IDEntidad AND ID = p_ID;
    SET p_Procesado = 'True', p_Mensaje = 'Registro eliminado!'; LEAVE proc;
  END IF;
  IF NULLIF(TRIM(p_Descripcion), '') IS NULL THEN SET p_Mensaje = 'Debe ingresar una descripcion valida!'; LEAVE proc; END IF;
  IF EXISTS (SELECT 1 FROM TipoCliente WHERE IDEntidad = p_IDEntidad AND Descripcion = TRIM(p_Descripcion) AND ID <> IFNULL(p_ID, 0)) THEN
    SET p_Mensaje = 'Ya existe un tipo de cliente con la misma descripcion!'; LEAVE proc;
  END IF;
  IF v_Op = 'INS' AND (p_ID IS NULL OR v_Existe > 0) THEN
    SET p_ID = (SELECT IFNULL(MAX(ID), 0) + 1 FROM TipoCliente WHERE IDEntidad = p_IDEntidad);
  END IF;
  INSERT INTO TipoCliente (IDEntidad, ID, Descripcion) VALUES (p_IDEntidad, p_ID, TRIM(p_Descripcion))
  ON DUPLICATE KEY UPDATE Descripcion = VALUES(Descripcion);
  SET p_Procesado = 'True', p_Mensaje = 'Registro guardado!';
END $$

DELIMITER ;
