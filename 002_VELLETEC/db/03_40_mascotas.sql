-- Sales, pets of the customers (veterinary licence): breeds, pets, their photo. frmMascota
-- saves a pet through SpMascota, then inserts its photo into MascotaFS (IDImagen 1) itself; so
-- saving a pet drops the photo it had. MascotaFS_SinFS is the same photo as ocxMascotas reads it.

CREATE TABLE Raza (
  IDEntidad INT NOT NULL,
  IDRaza INT NOT NULL,
  Raza VARCHAR(100) NOT NULL DEFAULT '',
  PRIMARY KEY (IDEntidad, IDRaza)
);

CREATE TABLE Mascota (
  IDEntidad INT NOT NULL,
  IDMascota INT NOT NULL,
  IDCliente INT NOT NULL,
  Nombre VARCHAR(100) NOT NULL DEFAULT '',
  FechaNacimiento DATETIME NULL,
  IDRaza INT NULL,
  Macho BIT(1) NOT NULL DEFAULT 0,
  Hembra BIT(1) NOT NULL DEFAULT 0,
  Fallecido BIT(1) NOT NULL DEFAULT 0,
  FechaFallecido DATETIME NULL,
  Observacion VARCHAR(500) NOT NULL DEFAULT '',
  PRIMARY KEY (IDEntidad, IDMascota)
);

CREATE TABLE MascotaFS (
  IDEntidad INT NOT NULL,
  IDMascota INT NOT NULL,
  IDImagen INT NOT NULL DEFAULT 1,
  FechaCreacion DATETIME NOT NULL DEFAULT CURRENT_TIMESTAMP,
  Imagen LONGBLOB NULL,
  PRIMARY KEY (IDEntidad, IDMascota, IDImagen)
);

DELIMITER $$

-- frmMascota: a pet's age as text ('2 años 3 meses'), from its birth date.
CREATE FUNCTION FEdad(p_Fecha DATETIME) RETURNS VARCHAR(50) NOT DETERMINISTIC
BEGIN
  DECLARE m INT DEFAULT TIMESTAMPDIFF(MONTH, p_Fecha, NOW());
  IF p_Fecha IS NULL OR m < 0 THEN RETURN ''; END IF;
  RETURN CONCAT(IF(m >= 12, CONCAT(m DIV 12, IF(m DIV 12 = 1, ' año ', ' años ')), ''), m MOD 12,
                IF(m MOD 12 = 1, ' mes', ' meses'));
END $$

DELIMITER ;

CREATE VIEW VRaza AS SELECT IDEntidad, IDRaza, IDRaza AS ID, Raza FROM Raza;

CREATE VIEW MascotaFS_SinFS AS SELECT IDEntidad, IDMascota, IDImagen, FechaCreacion, Imagen FROM MascotaFS;

CREATE VIEW VMascota AS
  SELECT M.IDEntidad, M.IDMascota, M.IDMascota AS ID, M.Nombre, M.IDCliente, IFNULL(C.RazonSocial, '') AS Cliente,
         IFNULL(C.RUC, '') AS RUC, IFNULL(M.IDRaza, 0) AS IDRaza, IFNULL(R.Raza, '') AS Raza, M.FechaNacimiento,
         FEdad(M.FechaNacimiento) AS Edad, M.Macho, M.Hembra, IF(M.Macho = 1, 'MACHO', IF(M.Hembra = 1, 'HEMBRA', '')) AS Sexo,
         M.Fallecido, M.FechaFallecido, M.Observacion,
         FBit(EXISTS (SELECT 1 FROM MascotaFS F WHERE F.IDEntidad = M.IDEntidad AND F.IDMascota = M.IDMascota
                      AND F.Imagen IS NOT NULL)) AS Imagen
  FROM Mascota M
  LEFT JOIN Cliente C ON C.IDEntidad = M.IDEntidad AND C.ID = M.IDCliente
  LEFT JOIN Raza R ON R.IDEntidad = M.IDEntidad AND R.IDRaza = M.IDRaza;

DELIMITER $$

-- frmMascota (batch INS / UPD, reads Procesado, Mensaje, IDMascota) and frmMascotaSeleccionar
-- (RPC DEL with @ID; it also sends the customer fields @RazonSocial, @RUC, @Referencia).
CREATE PROCEDURE SpMascota(p_IDEntidad INT, p_IDMascota INT, p_IDCliente INT, p_Nombre VARCHAR(100),
  p_FechaNacimiento DATETIME, p_IDRaza INT, p_Macho TINYINT, p_Hembra TINYINT, p_Fallecido TINYINT,
  p_FechaFallecido DATETIME, p_Observacion VARCHAR(500), p_Operacion VARCHAR(50), p_ID INT, p_RazonSocial VARCHAR(200),
  p_RUC VARCHAR(50), p_Referencia VARCHAR(50), p_IDUsuario INT, p_IDTerminal INT, INOUT p_Mensaje VARCHAR(200),
  INOUT p_Procesado VARCHAR(5))
BEGIN
  DECLARE v_Procesado BIT(1) DEFAULT 0;
  DECLARE v_Op VARCHAR(50) DEFAULT UPPER(TRIM(IFNULL(p_Operacion, '')));
  SET p_IDMascota = IFNULL(NULLIF(p_IDMascota, 0), p_ID), p_IDRaza = NULLIF(p_IDRaza, 0);
  IF v_Op NOT IN ('INS', 'UPD', 'DEL') THEN
    SET p_Mensaje = 'Operacion no valida!';
  ELSEIF v_Op IN ('UPD', 'DEL') AND NOT EXISTS (SELECT 1 FROM Mascota WHERE IDEntidad = p_IDEntidad AND IDMascota = p_IDMascota) THEN
    SET p_Mensaje = 'El registro no existe!';
  ELSEIF v_Op = 'DEL' THEN
    IF EXISTS (SELECT 1 FROM DetalleTicket WHERE IDEntidad = p_IDEntidad AND IDMascota = p_IDMascota) THEN
      SET p_Mensaje = 'La mascota tiene historial de ventas, no se puede eliminar!';
    ELSE
      DELETE FROM MascotaFS WHERE IDEntidad = p_IDEntidad AND IDMascota = p_IDMascota;
      DELETE FROM Mascota WHERE IDEntidad = p_IDEntidad AND IDMascota = p_IDMascota;
      SET v_Procesado = 1, p_Mensaje = 'Registro eliminado!';
    END IF;
  ELSEIF NULLIF(TRIM(p_Nombre), '') IS NULL THEN
    SET p_Mensaje = 'Escriba un nombre valido!';
  ELSEIF NOT EXISTS (SELECT 1 FROM Cliente WHERE IDEntidad = p_IDEntidad AND ID = p_IDCliente) THEN
    SET p_Mensaje = 'Seleccione un cliente para continuar!';
  ELSE
    IF v_Op = 'INS' THEN
      IF p_IDMascota IS NULL OR EXISTS (SELECT 1 FROM Mascota WHERE IDEntidad = p_IDEntidad AND IDMascota = p_IDMascota) THEN
        SET p_IDMascota = (SELECT IFNULL(MAX(IDMascota), 0) + 1 FROM Mascota WHERE IDEntidad = p_IDEntidad);
      END IF;
      INSERT INTO Mascota (IDEntidad, IDMascota, IDCliente, Nombre, FechaNacimiento, IDRaza, Macho, Hembra, Fallecido,
                           FechaFallecido, Observacion)
      VALUES (p_IDEntidad, p_IDMascota, p_IDCliente, TRIM(p_Nombre), p_FechaNacimiento, p_IDRaza, IFNULL(p_Macho, 0),
              IFNULL(p_Hembra, 0), IFNULL(p_Fallecido, 0), IF(IFNULL(p_Fallecido, 0) = 1, p_FechaFallecido, NULL),
              IFNULL(p_Observacion, ''));
    ELSE
      UPDATE Mascota SET IDCliente = p_IDCliente, Nombre = TRIM(p_Nombre), FechaNacimiento = p_FechaNacimiento,
             IDRaza = p_IDRaza, Macho = IFNULL(p_Macho, 0), Hembra = IFNULL(p_Hembra, 0), Fallecido = IFNULL(p_Fallecido, 0),
             FechaFallecido = IF(IFNULL(p_Fallecido, 0) = 1, p_FechaFallecido, NULL), Observacion = IFNULL(p_Observacion, '')
       WHERE IDEntidad = p_IDEntidad AND IDMascota = p_IDMascota;
    END IF;
    DELETE FROM MascotaFS WHERE IDEntidad = p_IDEntidad AND IDMascota = p_IDMascota;
    SET v_Procesado = 1, p_Mensaje = 'Registro guardado!';
  END IF;
  SET p_Procesado = IF(v_Procesado = 1, 'True', 'False');
  SELECT v_Procesado AS Procesado, p_Mensaje AS Mensaje, p_IDMascota AS IDMascota;
END $$

-- frmMascotaSeleccionar: pets whose name, breed, owner or owner's RUC holds the text.
CREATE PROCEDURE SpMascotaListar(p_IDEntidad INT, p_Busqueda VARCHAR(200), p_Administrador TINYINT)
BEGIN
  DECLARE v_Busqueda VARCHAR(202) DEFAULT CONCAT('%', IFNULL(TRIM(p_Busqueda), ''), '%');
  SELECT IDMascota AS ID, Nombre, Raza, Edad, Cliente AS RazonSocial, RUC, Nombre AS Referencia, Fallecido
  FROM VMascota
  WHERE IDEntidad = p_IDEntidad
    AND (Nombre LIKE v_Busqueda OR Raza LIKE v_Busqueda OR Cliente LIKE v_Busqueda OR RUC LIKE v_Busqueda)
  ORDER BY Nombre;
END $$

DELIMITER ;
