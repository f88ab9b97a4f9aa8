-- Suppliers and expense concepts (conventions in 01_00_convenciones.sql).
-- SpProveedor also takes the fields a supplier editor (frmProveedor) would send for INS / UPD.

CREATE TABLE Proveedor (
  IDEntidad INT NOT NULL,
  ID INT NOT NULL,
  RazonSocial VARCHAR(200) NOT NULL DEFAULT '',
  RUC VARCHAR(50) NOT NULL DEFAULT '',
  Referencia VARCHAR(50) NOT NULL DEFAULT '',
  NombreFantasia VARCHAR(200) NOT NULL DEFAULT '',
  Direccion VARCHAR(200) NOT NULL DEFAULT '',
  Telefono VARCHAR(100) NOT NULL DEFAULT '',
  Email VARCHAR(200) NOT NULL DEFAULT '',
  PlazoCredito INT NOT NULL DEFAULT 0,
  Estado BIT(1) NOT NULL DEFAULT 1,
  FechaAlta DATETIME NOT NULL DEFAULT CURRENT_TIMESTAMP,
  PRIMARY KEY (IDEntidad, ID)
);

CREATE TABLE Concepto (
  IDEntidad INT NOT NULL,
  ID INT NOT NULL,
  Descripcion VARCHAR(100) NOT NULL DEFAULT '',
  Codigo VARCHAR(20) NOT NULL DEFAULT '',
  Estado BIT(1) NOT NULL DEFAULT 1,
  PRIMARY KEY (IDEntidad, ID)
);

CREATE VIEW VProveedor AS
  SELECT IDEntidad, ID, RazonSocial, RUC, Referencia, NombreFantasia, Direccion, Telefono, Email, PlazoCredito, Estado,
         CONCAT(RazonSocial, ' (', RUC, ')') AS Proveedor
  FROM Proveedor;

CREATE VIEW VConcepto AS SELECT IDEntidad, ID, Descripcion, Codigo, Estado FROM Concepto;

DELIMITER $$

-- Supplier INS / UPD / DEL (RPC; frmProveedorSeleccionar sends DEL).
CREATE PROCEDURE SpProveedor(p_IDEntidad INT, p_ID INT, p_RazonSocial VARCHAR(200), p_RUC VARCHAR(50),
  p_Referencia VARCHAR(50), p_NombreFantasia VARCHAR(200), p_Direccion VARCHAR(200), p_Telefono VARCHAR(100),
  p_Email VARCHAR(200), p_PlazoCredito INT, p_Estado TINYINT, p_Operacion VARCHAR(50),
  INOUT p_Mensaje VARCHAR(200), INOUT p_Procesado VARCHAR(5), p_IDUsuario INT, p_IDTerminal INT)
proc: BEGIN
  DECLARE v_Op VARCHAR(50) DEFAULT UPPER(TRIM(IFNULL(p_Operacion, '')));
  DECLARE v_ID INT DEFAULT p_ID;
  DECLARE v_Existe INT DEFAULT 0;
  SET p_Procesado = 'False';
  SET v_Existe = (SELECT COUNT(*) FROM Proveedor WHERE IDEntidad = p_IDEntidad AND ID = p_ID);
  IF v_Op = 'DEL' THEN
    IF v_Existe = 0 THEN SET p_Mensaje = 'El proveedor no existe!'; LEAVE proc; END IF;
    IF EXISTS (SELECT 1 FROM Compra WHERE IDEntidad = p_IDEntidad AND IDProveedor = p_ID)
       OR EXISTS (SELECT 1 FROM Gasto WHERE IDEntidad = p_IDEntidad AND IDProveedor = p_ID) THEN
      SET p_Mensaje = 'El proveedor tiene comprobantes registrados, no se puede eliminar!'; LEAVE proc;
    END IF;
    SET p_Mensaje = 'Registro eliminado', p_Procesado = 'True';
    DELETE FROM Proveedor WHERE IDEntidad = p_IDEntidad AND ID = p_ID;
    LEAVE proc;
  END IF;
  IF v_Op NOT IN ('INS', 'UPD') THEN SET p_Mensaje = 'Operacion no valida!'; LEAVE proc; END IF;
  IF NULLIF(TRIM(p_RazonSocial), '') IS NULL THEN SET p_Mensaje = 'Introduzca la razon social!'; LEAVE proc; END IF;
  IF NULLIF(TRIM(p_RUC), '') IS NULL THEN SET p_Mensaje = 'Introduzca el RUC!'; LEAVE proc; END IF;
  IF v_Op = 'UPD' AND v_Existe = 0 THEN SET p_Mensaje = 'El proveedor no existe!'; LEAVE proc; END IF;
  IF v_Op = 'INS' AND (v_ID IS NULL OR v_Existe > 0) THEN
    SELECT IFNULL(MAX(ID), 0) + 1 INTO v_ID FROM Proveedor WHERE IDEntidad = p_IDEntidad;
  END IF;
  IF EXISTS (SELECT 1 FROM Proveedor WHERE IDEntidad = p_IDEntidad AND RUC = TRIM(p_RUC) AND ID <> v_ID) THEN
    SET p_Mensaje = 'Ya existe un proveedor con el mismo RUC!'; LEAVE proc;
  END IF;
  SET p_Mensaje = 'Registro guardado', p_Procesado = 'True';
  INSERT INTO Proveedor (IDEntidad, ID, RazonSocial, RUC, Referencia, NombreFantasia, Direccion, Telefono, Email, PlazoCredito, Estado)
  VALUES (p_IDEntidad, v_ID, TRIM(p_RazonSocial), TRIM(p_RUC), IFNULL(p_Referencia, ''), IFNULL(p_NombreFantasia, ''),
          IFNULL(p_Direccion, ''), IFNULL(p_Telefono, ''), IFNULL(p_Email, ''), IFNULL(p_PlazoCredito, 0), IFNULL(p_Estado, 1))
  ON DUPLICATE KEY UPDATE RazonSocial = VALUES(RazonSocial), RUC = VALUES(RUC), Referencia = IFNULL(p_Referencia, Referencia),
    NombreFantasia = IFNULL(p_NombreFantasia, NombreFantasia), Direccion = IFNULL(p_Direccion, Direccion),
    Telefono = IFNULL(p_Telefono, Telefono), Email = IFNULL(p_Email, Email), PlazoCredito = IFNULL(p_PlazoCredito, PlazoCredito),
    Estado = IFNULL(p_Estado, Estado);
END $$

-- frmProveedorSeleccionar: suppliers whose name, RUC or reference contains the text.
CREATE PROCEDURE SpProveedorListar(p_IDEntidad INT, p_IDSucursal INT, p_Busqueda VARCHAR(200), p_Administrador TINYINT)
  SELECT ID, RazonSocial, RUC, Referencia, Telefono, Direccion, Estado
  FROM Proveedor
  WHERE IDEntidad = p_IDEntidad
    AND (RazonSocial LIKE CONCAT('%', IFNULL(TRIM(p_Busqueda), ''), '%') OR RUC LIKE CONCAT('%', IFNULL(TRIM(p_Busqueda), ''), '%')
         OR Referencia LIKE CONCAT('%', IFNULL(TRIM(p_Busqueda), ''), '%'))
  ORDER BY RazonSocial $$

-- frmConcepto (RPC): expense concepts INS / UPD / DEL.
CREATE PROCEDURE SpConcepto(p_IDEntidad INT, p_ID INT, p_Descripcion VARCHAR(100), p_Codigo VARCHAR(20), p_Estado TINYINT,
  p_Operacion VARCHAR(50), INOUT p_Mensaje VARCHAR(200), INOUT p_Procesado VARCHAR(5), p_IDUsuario INT, p_IDTerminal INT)
proc: BEGIN
  DECLARE v_Op VARCHAR(50) DEFAULT UPPER(TRIM(IFNULL(p_Operacion, '')));
  DECLARE v_Existe INT DEFAULT 0;
  SET p_Procesado = 'False';
  SET v_Existe = (SELECT COUNT(*) FROM Concepto WHERE IDEntidad = p_IDEntidad AND ID = p_ID);
  IF v_Op = 'DEL' THEN
    IF v_Existe = 0 THEN SET p_Mensaje = 'El registro no existe!'; LEAVE proc; END IF;
    IF EXISTS (SELECT 1 FROM Gasto WHERE IDEntidad = p_IDEntidad AND IDConcepto = p_ID) THEN
      SET p_Mensaje = 'El concepto esta en uso, no se puede eliminar!'; LEAVE proc;
    END IF;
    SET p_Mensaje = 'Registro eliminado', p_Procesado = 'True';
    DELETE FROM Concepto WHERE IDEntidad = p_IDEntidad AND ID = p_ID;
    LEAVE proc;
  END IF;
  IF v_Op NOT IN ('INS', 'UPD') THEN SET p_Mensaje = 'Operacion no valida!'; LEAVE proc; END IF;
  IF p_ID IS NULL THEN SET p_Mensaje = 'Codigo no valido!'; LEAVE proc; END IF;
  IF NULLIF(TRIM(p_Descripcion), '') IS NULL THEN SET p_Mensaje = 'Introduzca una descripcion!'; LEAVE proc; END IF;
  IF v_Op = 'INS' AND v_Existe > 0 THEN SET p_Mensaje = 'El registro ya existe!'; LEAVE proc; END IF;
  IF v_Op = 'UPD' AND v_Existe = 0 THEN SET p_Mensaje = 'El registro no existe!'; LEAVE proc; END IF;
  IF EXISTS (SELECT 1 FROM Concepto WHERE IDEntidad = p_IDEntidad AND Descripcion = TRIM(p_Descripcion) AND ID <> p_ID) THEN
    SET p_Mensaje = 'Ya existe un concepto con la misma descripcion!'; LEAVE proc;
  END IF;
  SET p_Mensaje = 'Registro guardado', p_Procesado = 'True';
  INSERT INTO Concepto (IDEntidad, ID, Descripcion, Codigo, Estado)
  VALUES (p_IDEntidad, p_ID, TRIM(p_Descripcion), IFNULL(p_Codigo, ''), IFNULL(p_Estado, 1))
  ON DUPLICATE KEY UPDATE Descripcion = VALUES(Descripcion), Codigo = VALUES(Codigo), Estado = VALUES(Estado);
END $$

DELIMITER ;
