-- Banks and bank accounts (conventions in 01_00_convenciones.sql).

CREATE TABLE Banco (
  IDEntidad INT NOT NULL,
  ID INT NOT NULL,
  Descripcion VARCHAR(100) NOT NULL DEFAULT '',
  Referencia VARCHAR(50) NOT NULL DEFAULT '',
  Estado BIT(1) NOT NULL DEFAULT 1,
  PRIMARY KEY (IDEntidad, ID)
);

CREATE TABLE CuentaBancaria (
  IDEntidad INT NOT NULL,
  ID INT NOT NULL,
  IDBanco INT NOT NULL,
  Numero VARCHAR(50) NOT NULL DEFAULT '',
  Estado BIT(1) NOT NULL DEFAULT 1,
  PRIMARY KEY (IDEntidad, ID)
);

CREATE VIEW VBanco AS SELECT IDEntidad, ID, Descripcion, Referencia, Estado FROM Banco;

CREATE VIEW VCuentaBancaria AS
  SELECT C.IDEntidad, C.ID, C.IDBanco, IFNULL(B.Descripcion, '') AS Banco, C.Numero, C.Estado,
         CONCAT(IFNULL(B.Descripcion, ''), ' - ', C.Numero) AS Descripcion
  FROM CuentaBancaria C LEFT JOIN Banco B ON B.IDEntidad = C.IDEntidad AND B.ID = C.IDBanco;

DELIMITER $$

-- frmBanco (RPC): INS / UPD / DEL.
CREATE PROCEDURE SpBanco(p_IDEntidad INT, p_ID INT, p_Descripcion VARCHAR(100), p_Referencia VARCHAR(50), p_Estado TINYINT,
  p_Operacion VARCHAR(50), INOUT p_Mensaje VARCHAR(200), INOUT p_Procesado VARCHAR(5), p_IDUsuario INT, p_IDTerminal INT)
proc: BEGIN
  DECLARE v_Op VARCHAR(50) DEFAULT UPPER(TRIM(IFNULL(p_Operacion, '')));
  DECLARE v_Existe INT DEFAULT 0;
  SET p_Procesado = 'False';
  SET v_Existe = (SELECT COUNT(*) FROM Banco WHERE IDEntidad = p_IDEntidad AND ID = p_ID);
  IF v_Op = 'DEL' THEN
    IF v_Existe = 0 THEN SET p_Mensaje = 'El registro no existe!'; LEAVE proc; END IF;
    IF EXISTS (SELECT 1 FROM CuentaBancaria WHERE IDEntidad = p_IDEntidad AND IDBanco = p_ID) THEN
      SET p_Mensaje = 'El banco tiene cuentas bancarias, no se puede eliminar!'; LEAVE proc;
    END IF;
    SET p_Mensaje = 'Registro eliminado', p_Procesado = 'True';
    DELETE FROM Banco WHERE IDEntidad = p_IDEntidad AND ID = p_ID;
    LEAVE proc;
  END IF;
  IF v_Op NOT IN ('INS', 'UPD') THEN SET p_Mensaje = 'Operacion no valida!'; LEAVE proc; END IF;
  IF p_ID IS NULL THEN SET p_Mensaje = 'Codigo no valido!'; LEAVE proc; END IF;
  IF NULLIF(TRIM(p_Descripcion), '') IS NULL THEN SET p_Mensaje = 'Introduzca una descripcion!'; LEAVE proc; END IF;
  IF v_Op = 'INS' AND v_Existe > 0 THEN SET p_Mensaje = 'El registro ya existe!'; LEAVE proc; END IF;
  IF v_Op = 'UPD' AND v_Existe = 0 THEN SET p_Mensaje = 'El registro no existe!'; LEAVE proc; END IF;
  IF EXISTS (SELECT 1 FROM Banco WHERE IDEntidad = p_IDEntidad AND Descripcion = TRIM(p_Descripcion) AND ID <> p_ID) THEN
    SET p_Mensaje = 'Ya existe un banco con la misma descripcion!'; LEAVE proc;
  END IF;
  SET p_Mensaje = 'Registro guardado', p_Procesado = 'True';
  INSERT INTO Banco (IDEntidad, ID, Descripcion, Referencia, Estado)
  VALUES (p_IDEntidad, p_ID, TRIM(p_Descripcion), IFNULL(p_Referencia, ''), IFNULL(p_Estado, 1))
  ON DUPLICATE KEY UPDATE Descripcion = VALUES(Descripcion), Referencia = VALUES(Referencia), Estado = VALUES(Estado);
END $$

-- frmCuentaBancaria (RPC): INS / UPD / DEL.
CREATE PROCEDURE SpCuentaBancaria(p_IDEntidad INT, p_ID INT, p_Numero VARCHAR(50), p_Estado TINYINT, p_IDBanco INT,
  p_Operacion VARCHAR(50), INOUT p_Mensaje VARCHAR(200), INOUT p_Procesado VARCHAR(5), p_IDUsuario INT, p_IDTerminal INT)
proc: BEGIN
  DECLARE v_Op VARCHAR(50) DEFAULT UPPER(TRIM(IFNULL(p_Operacion, '')));
  DECLARE v_Existe INT DEFAULT 0;
  SET p_Procesado = 'False';
  SET v_Existe = (SELECT COUNT(*) FROM CuentaBancaria WHERE IDEntidad = p_IDEntidad AND ID = p_ID);
  IF v_Op = 'DEL' THEN
    IF v_Existe = 0 THEN SET p_Mensaje = 'El registro no existe!'; LEAVE proc; END IF;
    SET p_Mensaje = 'Registro eliminado', p_Procesado = 'True';
    DELETE FROM CuentaBancaria WHERE IDEntidad = p_IDEntidad AND ID = p_ID;
    LEAVE proc;
  END IF;
  IF v_Op NOT IN ('INS', 'UPD') THEN SET p_Mensaje = 'Operacion no valida!'; LEAVE proc; END IF;
  IF p_ID IS NULL THEN SET p_Mensaje = 'Codigo no valido!'; LEAVE proc; END IF;
  IF NULLIF(TRIM(p_Numero), '') IS NULL THEN SET p_Mensaje = 'Introduzca el numero de cuenta!'; LEAVE proc; END IF;
  IF NOT EXISTS (SELECT 1 FROM Banco WHERE IDEntidad = p_IDEntidad AND ID = p_IDBanco) THEN
    SET p_Mensaje = 'Seleccione un banco!'; LEAVE proc;
  END IF;
  IF v_Op = 'INS' AND v_Existe > 0 THEN SET p_Mensaje = 'El registro ya existe!'; LEAVE proc; END IF;
  IF v_Op = 'UPD' AND v_Existe = 0 THEN SET p_Mensaje = 'El registro no existe!'; LEAVE proc; END IF;
  IF EXISTS (SELECT 1 FROM CuentaBancaria WHERE IDEntidad = p_IDEntidad AND IDBanco = p_IDBanco AND Numero = TRIM(p_Numero)
             AND ID <> p_ID) THEN
    SET p_Mensaje = 'La cuenta ya existe para este banco!'; LEAVE proc;
  END IF;
  SET p_Mensaje = 'Registro guardado', p_Procesado = 'True';
  INSERT INTO CuentaBancaria (IDEntidad, ID, IDBanco, Numero, Estado)
  VALUES (p_IDEntidad, p_ID, p_IDBanco, TRIM(p_Numero), IFNULL(p_Estado, 1))
  ON DUPLICATE KEY UPDATE IDBanco = VALUES(IDBanco), Numero = VALUES(Numero), Estado = VALUES(Estado);
END $$

DELIMITER ;
