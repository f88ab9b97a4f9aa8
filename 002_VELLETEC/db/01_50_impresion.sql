-- Printing: document kinds (Impresion), print forms with their fields and copies
-- (CImpresion / CImpresion2 draw each field of VDetalleFormularioImpresion at its position, reading
-- NombreCampo from the view named in Vista (header) or VistaDetalle (lines), Where IDEntidad=n And
-- IDTransaccion=n), the printer of each form per terminal, and the report layouts (Informe).
-- Sizes and positions are in hundredths of an inch (A4 = 827 x 1169).

CREATE TABLE Impresion (
  IDEntidad INT NOT NULL,
  IDImpresion INT NOT NULL,
  Descripcion VARCHAR(100) NOT NULL DEFAULT '',
  Observacion VARCHAR(500) NOT NULL DEFAULT '',
  Vista VARCHAR(100) NOT NULL DEFAULT '',
  VistaDetalle VARCHAR(100) NOT NULL DEFAULT '',
  PRIMARY KEY (IDEntidad, IDImpresion)
);

CREATE TABLE FormularioImpresion (
  IDEntidad INT NOT NULL,
  IDFormularioImpresion INT NOT NULL,
  IDImpresion INT NOT NULL,
  Descripcion VARCHAR(100) NOT NULL DEFAULT '',
  Vista VARCHAR(100) NOT NULL DEFAULT '',
  VistaDetalle VARCHAR(100) NOT NULL DEFAULT '',
  Detalle BIT(1) NOT NULL DEFAULT 1,
  CantidadDetalle INT NOT NULL DEFAULT 10,
  Copias INT NOT NULL DEFAULT 1,
  `TamañoPapel` VARCHAR(50) NOT NULL DEFAULT 'A4',
  `TamañoPapelX` INT NOT NULL DEFAULT 827,
  `TamañoPapelY` INT NOT NULL DEFAULT 1169,
  Horizontal BIT(1) NOT NULL DEFAULT 0,
  MargenIzquierdo INT NOT NULL DEFAULT 0,
  MargenDerecho INT NOT NULL DEFAULT 0,
  MargenArriba INT NOT NULL DEFAULT 0,
  MargenAbajo INT NOT NULL DEFAULT 0,
  PRIMARY KEY (IDEntidad, IDFormularioImpresion)
);

CREATE TABLE DetalleFormularioImpresion (
  IDEntidad INT NOT NULL,
  IDFormularioImpresion INT NOT NULL,
  IDDetalleFormularioImpresion INT NOT NULL,
  NombreCampo VARCHAR(100) NOT NULL,                 -- column of Vista / VistaDetalle
  Campo VARCHAR(100) NOT NULL DEFAULT '',            -- caption shown in the designer
  Valor VARCHAR(200) NOT NULL DEFAULT '',            -- sample text for test prints
  Detalle BIT(1) NOT NULL DEFAULT 0,                 -- a line field (VistaDetalle)
  PosicionX INT NOT NULL DEFAULT 0,
  PosicionY INT NOT NULL DEFAULT 0,
  TipoLetra VARCHAR(50) NOT NULL DEFAULT 'Arial',
  `TamañoLetra` DECIMAL(6,2) NOT NULL DEFAULT 8,
  Formato VARCHAR(20) NOT NULL DEFAULT 'Normal',     -- Normal, Negrita, Cursiva
  Numerico BIT(1) NOT NULL DEFAULT 0,
  Alineacion VARCHAR(20) NOT NULL DEFAULT 'Izquierda',
  Largo INT NOT NULL DEFAULT 0,
  PuedeCrecer BIT(1) NOT NULL DEFAULT 0,
  Lineas INT NOT NULL DEFAULT 1,
  MargenPrimeraLinea INT NOT NULL DEFAULT 0,
  Interlineado INT NOT NULL DEFAULT 15,
  PRIMARY KEY (IDEntidad, IDFormularioImpresion, IDDetalleFormularioImpresion)
);

-- Extra copies on the same sheet: every field is printed again shifted by PosicionX / PosicionY.
CREATE TABLE FormularioImpresionCopia (
  IDEntidad INT NOT NULL,
  IDFormularioImpresion INT NOT NULL,
  ID INT NOT NULL,
  Descripcion VARCHAR(50) NOT NULL DEFAULT '',
  PosicionX INT NOT NULL DEFAULT 0,
  PosicionY INT NOT NULL DEFAULT 0,
  PRIMARY KEY (IDEntidad, IDFormularioImpresion, ID)
);

CREATE TABLE FormularioImpresionTerminal (
  IDEntidad INT NOT NULL,
  IDTerminal INT NOT NULL,
  IDFormularioImpresion INT NOT NULL,
  Impresora VARCHAR(200) NOT NULL DEFAULT '',
  PRIMARY KEY (IDEntidad, IDTerminal, IDFormularioImpresion)
);

-- Report layouts (Crystal .rpt files): 001 looks them up by Descripcion / Fecha, CImpresion.LoadReport
-- by nombre / version.
CREATE TABLE Informe (
  IDEntidad INT NOT NULL DEFAULT 0,
  ID INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  Descripcion VARCHAR(100) NOT NULL DEFAULT '',
  nombre VARCHAR(100) NOT NULL DEFAULT '',
  version INT NOT NULL DEFAULT 1,
  Fecha DATETIME NOT NULL DEFAULT CURRENT_TIMESTAMP,
  Archivo LONGBLOB NULL
);

CREATE VIEW VFormularioImpresion AS
  SELECT F.IDEntidad, F.IDFormularioImpresion, F.IDImpresion, I.Descripcion AS Impresion, F.Descripcion, F.Vista,
         F.VistaDetalle, F.Detalle, F.CantidadDetalle, F.Copias, F.`TamañoPapel`, F.`TamañoPapelX`, F.`TamañoPapelY`,
         F.Horizontal, F.MargenIzquierdo, F.MargenDerecho, F.MargenArriba, F.MargenAbajo
  FROM FormularioImpresion F LEFT JOIN Impresion I ON I.IDEntidad = F.IDEntidad AND I.IDImpresion = F.IDImpresion;

CREATE VIEW VDetalleFormularioImpresion AS
  SELECT IDEntidad, IDFormularioImpresion, IDDetalleFormularioImpresion, NombreCampo, Campo, Valor, Detalle, PosicionX,
         PosicionY, TipoLetra, `TamañoLetra`, Formato, Numerico, Alineacion, Largo, PuedeCrecer, Lineas,
         MargenPrimeraLinea, Interlineado
  FROM DetalleFormularioImpresion;

CREATE VIEW VFormularioImpresionCopia AS
  SELECT IDEntidad, IDFormularioImpresion, ID, Descripcion, PosicionX, PosicionY FROM FormularioImpresionCopia;

CREATE VIEW VFormularioImpresionTerminal AS
  SELECT FT.IDEntidad, FT.IDTerminal, T.Descripcion AS Terminal, FT.IDFormularioImpresion, F.Descripcion AS Formulario,
         FT.Impresora
  FROM FormularioImpresionTerminal FT
  JOIN Terminal T ON T.IDEntidad = FT.IDEntidad AND T.ID = FT.IDTerminal
  JOIN FormularioImpresion F ON F.IDEntidad = FT.IDEntidad AND F.IDFormularioImpresion = FT.IDFormularioImpresion;

DELIMITER $$

-- frmImpresionNuevo: the document kinds a print form can be made from.
CREATE PROCEDURE SpImpresion(p_IDEntidad INT)
BEGIN
  SELECT IDEntidad, IDImpresion, Descripcion, Observacion, Vista, VistaDetalle FROM Impresion
   WHERE IDEntidad = p_IDEntidad ORDER BY IDImpresion;
END $$

-- frmImpresionNuevo (INS), frmImpresion (DEL, PAPEL, OPCIONES).
CREATE PROCEDURE SpFormularioImpresion(p_IDEntidad INT, p_IDFormularioImpresion INT, p_Operacion VARCHAR(50),
  `p_TamañoPapel` VARCHAR(50), `p_TamañoPapelX` INT, `p_TamañoPapelY` INT, p_Horizontal TINYINT, p_MargenIzquierdo INT,
  p_MargenDerecho INT, p_MargenArriba INT, p_MargenAbajo INT, p_Detalle TINYINT, p_CantidadDetalle INT, p_Copias INT,
  p_IDImpresion INT, p_Descripcion VARCHAR(100))
BEGIN
  DECLARE v_Procesado BIT(1) DEFAULT 0;
  DECLARE v_Mensaje VARCHAR(200);
  DECLARE v_Op VARCHAR(50) DEFAULT UPPER(TRIM(IFNULL(p_Operacion, '')));
  DECLARE v_Copias INT;
  IF v_Op IN ('DEL', 'PAPEL', 'OPCIONES') AND NOT EXISTS (SELECT 1 FROM FormularioImpresion
       WHERE IDEntidad = p_IDEntidad AND IDFormularioImpresion = p_IDFormularioImpresion) THEN
    SET v_Mensaje = 'Seleccione un formulario valido!';
  ELSEIF v_Op = 'INS' THEN
    IF NOT EXISTS (SELECT 1 FROM Impresion WHERE IDEntidad = p_IDEntidad AND IDImpresion = p_IDImpresion) THEN
      SET v_Mensaje = 'Seleccione un documento valido!';
    ELSEIF NULLIF(TRIM(p_Descripcion), '') IS NULL THEN
      SET v_Mensaje = 'Debe ingresar una descripcion valida!';
    ELSE
      SET p_IDFormularioImpresion = (SELECT IFNULL(MAX(IDFormularioImpresion), 0) + 1 FROM FormularioImpresion
       WHERE IDEntidad = p_IDEntidad);
      INSERT INTO FormularioImpresion (IDEntidad, IDFormularioImpresion, IDImpresion, Descripcion, Vista, VistaDetalle, Detalle)
      SELECT p_IDEntidad, p_IDFormularioImpresion, IDImpresion, TRIM(p_Descripcion), Vista, VistaDetalle, VistaDetalle <> ''
        FROM Impresion WHERE IDEntidad = p_IDEntidad AND IDImpresion = p_IDImpresion;
      SET v_Procesado = 1, v_Mensaje = 'Formulario creado!';
    END IF;
  ELSEIF v_Op = 'DEL' THEN
    DELETE FROM DetalleFormularioImpresion WHERE IDEntidad = p_IDEntidad AND IDFormularioImpresion = p_IDFormularioImpresion;
    DELETE FROM FormularioImpresionCopia WHERE IDEntidad = p_IDEntidad AND IDFormularioImpresion = p_IDFormularioImpresion;
    DELETE FROM FormularioImpresionTerminal WHERE IDEntidad = p_IDEntidad AND IDFormularioImpresion = p_IDFormularioImpresion;
    DELETE FROM FormularioImpresion WHERE IDEntidad = p_IDEntidad AND IDFormularioImpresion = p_IDFormularioImpresion;
    SET v_Procesado = 1, v_Mensaje = 'Formulario eliminado!';
  ELSEIF v_Op = 'PAPEL' THEN
    UPDATE FormularioImpresion SET `TamañoPapel` = IFNULL(`p_TamañoPapel`, `TamañoPapel`),
           `TamañoPapelX` = IFNULL(`p_TamañoPapelX`, `TamañoPapelX`), `TamañoPapelY` = IFNULL(`p_TamañoPapelY`, `TamañoPapelY`),
           Horizontal = IFNULL(p_Horizontal, Horizontal), MargenIzquierdo = IFNULL(p_MargenIzquierdo, MargenIzquierdo),
           MargenDerecho = IFNULL(p_MargenDerecho, MargenDerecho), MargenArriba = IFNULL(p_MargenArriba, MargenArriba),
           MargenAbajo = IFNULL(p_MargenAbajo, MargenAbajo)
     WHERE IDEntidad = p_IDEntidad AND IDFormularioImpresion = p_IDFormularioImpresion;
    SET v_Procesado = 1, v_Mensaje = 'Registro guardado!';
  ELSEIF v_Op = 'OPCIONES' THEN
    UPDATE FormularioImpresion SET Detalle = IFNULL(p_Detalle, Detalle), CantidadDetalle = IFNULL(p_CantidadDetalle, CantidadDetalle),
           Copias = GREATEST(IFNULL(p_Copias, Copias), 1)
     WHERE IDEntidad = p_IDEntidad AND IDFormularioImpresion = p_IDFormularioImpresion;
    -- Copy rows 1 .. Copias-1: the original is the form itself.
    SET v_Copias = (SELECT Copias FROM FormularioImpresion WHERE IDEntidad = p_IDEntidad AND IDFormularioImpresion = p_IDFormularioImpresion);
    DELETE FROM FormularioImpresionCopia WHERE IDEntidad = p_IDEntidad AND IDFormularioImpresion = p_IDFormularioImpresion AND ID >= v_Copias;
    INSERT IGNORE INTO FormularioImpresionCopia (IDEntidad, IDFormularioImpresion, ID, Descripcion)
    SELECT p_IDEntidad, p_IDFormularioImpresion, N, CONCAT('COPIA ', N + 1)
      FROM (SELECT 1 AS N UNION SELECT 2 UNION SELECT 3 UNION SELECT 4 UNION SELECT 5) C WHERE N < v_Copias;
    SET v_Procesado = 1, v_Mensaje = 'Registro guardado!';
  ELSE
    SET v_Mensaje = 'Operacion no valida!';
  END IF;
  SELECT v_Procesado AS Procesado, v_Mensaje AS Mensaje, p_IDFormularioImpresion AS IDFormularioImpresion;
END $$

-- frmImpresion (UPD, DEL a field), frmImpresionAgregarCampo (INS a field).
CREATE PROCEDURE SpDetalleFormularioImpresion(p_IDEntidad INT, p_IDFormularioImpresion INT,
  p_IDDetalleFormularioImpresion INT, p_NombreCampo VARCHAR(100), p_Campo VARCHAR(100), p_Valor VARCHAR(200),
  p_Detalle TINYINT, p_PosicionX INT, p_PosicionY INT, p_TipoLetra VARCHAR(50), `p_TamañoLetra` DECIMAL(6,2),
  p_Formato VARCHAR(20), p_Numerico TINYINT, p_Alineacion VARCHAR(20), p_Largo INT, p_PuedeCrecer TINYINT, p_Lineas INT,
  p_MargenPrimeraLinea INT, p_Interlineado INT, p_Operacion VARCHAR(50))
BEGIN
  DECLARE v_Procesado BIT(1) DEFAULT 0;
  DECLARE v_Mensaje VARCHAR(200);
  DECLARE v_Op VARCHAR(50) DEFAULT UPPER(TRIM(IFNULL(p_Operacion, '')));
  IF NOT EXISTS (SELECT 1 FROM FormularioImpresion WHERE IDEntidad = p_IDEntidad AND IDFormularioImpresion = p_IDFormularioImpresion) THEN
    SET v_Mensaje = 'Seleccione un formulario valido!';
  ELSEIF v_Op IN ('UPD', 'DEL') AND NOT EXISTS (SELECT 1 FROM DetalleFormularioImpresion WHERE IDEntidad = p_IDEntidad
           AND IDFormularioImpresion = p_IDFormularioImpresion AND IDDetalleFormularioImpresion = p_IDDetalleFormularioImpresion) THEN
    SET v_Mensaje = 'Seleccione un campo valido!';
  ELSEIF v_Op = 'INS' THEN
    IF NULLIF(TRIM(p_NombreCampo), '') IS NULL THEN
      SET v_Mensaje = 'Seleccione un campo!';
    ELSE
      SET p_IDDetalleFormularioImpresion = (SELECT IFNULL(MAX(IDDetalleFormularioImpresion), 0) + 1
        FROM DetalleFormularioImpresion WHERE IDEntidad = p_IDEntidad AND IDFormularioImpresion = p_IDFormularioImpresion);
      INSERT INTO DetalleFormularioImpresion (IDEntidad, IDFormularioImpresion, IDDetalleFormularioImpresion, NombreCampo,
                                              Campo, Valor, Detalle)
      VALUES (p_IDEntidad, p_IDFormularioImpresion, p_IDDetalleFormularioImpresion, TRIM(p_NombreCampo),
              IFNULL(p_Campo, TRIM(p_NombreCampo)), IFNULL(p_Valor, ''), IFNULL(p_Detalle, 0));
      SET v_Procesado = 1, v_Mensaje = 'Campo agregado!';
    END IF;
  ELSEIF v_Op = 'UPD' THEN
    UPDATE DetalleFormularioImpresion SET NombreCampo = IFNULL(NULLIF(p_NombreCampo, ''), NombreCampo),
           Campo = IFNULL(NULLIF(p_Campo, ''), Campo), Valor = IFNULL(p_Valor, Valor), Detalle = IFNULL(p_Detalle, Detalle),
           PosicionX = IFNULL(p_PosicionX, PosicionX), PosicionY = IFNULL(p_PosicionY, PosicionY),
           TipoLetra = IFNULL(NULLIF(p_TipoLetra, ''), TipoLetra), `TamañoLetra` = IFNULL(`p_TamañoLetra`, `TamañoLetra`),
           Formato = IFNULL(NULLIF(p_Formato, ''), Formato), Numerico = IFNULL(p_Numerico, Numerico),
           Alineacion = IFNULL(NULLIF(p_Alineacion, ''), Alineacion), Largo = IFNULL(p_Largo, Largo),
           PuedeCrecer = IFNULL(p_PuedeCrecer, PuedeCrecer), Lineas = IFNULL(p_Lineas, Lineas),
           MargenPrimeraLinea = IFNULL(p_MargenPrimeraLinea, MargenPrimeraLinea), Interlineado = IFNULL(p_Interlineado, Interlineado)
     WHERE IDEntidad = p_IDEntidad AND IDFormularioImpresion = p_IDFormularioImpresion
       AND IDDetalleFormularioImpresion = p_IDDetalleFormularioImpresion;
    SET v_Procesado = 1, v_Mensaje = 'Campo guardado!';
  ELSEIF v_Op = 'DEL' THEN
    DELETE FROM DetalleFormularioImpresion WHERE IDEntidad = p_IDEntidad AND IDFormularioImpresion = p_IDFormularioImpresion
       AND IDDetalleFormularioImpresion = p_IDDetalleFormularioImpresion;
    SET v_Procesado = 1, v_Mensaje = 'Campo eliminado!';
  ELSE
    SET v_Mensaje = 'Operacion no valida!';
  END IF;
  SELECT v_Procesado AS Procesado, v_Mensaje AS Mensaje, p_IDDetalleFormularioImpresion AS IDDetalleFormularioImpresion;
END $$

-- frmImpresionImpresora (RPC): the printer of a print form on a terminal (@IDTerminalConfiguracion).
CREATE PROCEDURE SpFormularioImpresionTerminal(p_IDEntidad INT, p_IDTerminalConfiguracion INT, p_IDFormularioImpresion INT,
  p_Impresora VARCHAR(200), p_Operacion VARCHAR(50), p_IDUsuario INT, p_IDTerminal INT,
  INOUT p_Mensaje VARCHAR(200), INOUT p_Procesado VARCHAR(5))
BEGIN
  DECLARE v_Op VARCHAR(50) DEFAULT UPPER(TRIM(IFNULL(p_Operacion, '')));
  DECLARE v_IDTerminal INT DEFAULT IFNULL(p_IDTerminalConfiguracion, p_IDTerminal);
  SET p_Procesado = 'False';
  IF v_Op NOT IN ('INS', 'UPD', 'DEL') THEN
    SET p_Mensaje = 'Operacion no valida!';
  ELSEIF NOT EXISTS (SELECT 1 FROM Terminal WHERE IDEntidad = p_IDEntidad AND ID = v_IDTerminal) THEN
    SET p_Mensaje = 'La terminal no existe!';
  ELSEIF NOT EXISTS (SELECT 1 FROM FormularioImpresion WHERE IDEntidad = p_IDEntidad AND IDFormularioImpresion = p_IDFormularioImpresion) THEN
    SET p_Mensaje = 'Seleccione correctamente un formulario!';
  ELSEIF v_Op = 'DEL' THEN
    IF EXISTS (SELECT 1 FROM FormularioImpresionTerminal WHERE IDEntidad = p_IDEntidad AND IDTerminal = v_IDTerminal
                 AND IDFormularioImpresion = p_IDFormularioImpresion) THEN
      DELETE FROM FormularioImpresionTerminal WHERE IDEntidad = p_IDEntidad AND IDTerminal = v_IDTerminal
         AND IDFormularioImpresion = p_IDFormularioImpresion;
      SET p_Procesado = 'True', p_Mensaje = 'Registro eliminado!';
    ELSE
      SET p_Mensaje = 'El registro no existe!';
    END IF;
  ELSEIF NULLIF(TRIM(p_Impresora), '') IS NULL THEN
    SET p_Mensaje = 'Seleccione una impresora!';
  ELSE
    INSERT INTO FormularioImpresionTerminal (IDEntidad, IDTerminal, IDFormularioImpresion, Impresora)
    VALUES (p_IDEntidad, v_IDTerminal, p_IDFormularioImpresion, TRIM(p_Impresora))
    ON DUPLICATE KEY UPDATE Impresora = VALUES(Impresora);
    SET p_Procesado = 'True', p_Mensaje = 'Registro guardado!';
  END IF;
END $$

-- frmTicketFactura / frmTicketVenta (@IDTransaccion: the sale) and ocxTicketFunciones (@IDTransaccionTicket):
-- how the sale's invoice prints, from its point of issue. IDTransaccion is the sale's ticket (0 if none).
-- Reads Ticket (IDTransaccion, IDTransaccionVenta) and Venta (IDTransaccion, IDPuntoExpedicion) of the 03_* files.
CREATE PROCEDURE SpConfiguracionImpresion(p_IDEntidad INT, p_IDTransaccion INT, p_IDTransaccionTicket INT)
BEGIN
  DECLARE v_IDVenta, v_IDTicket INT;
  IF IFNULL(p_IDTransaccion, 0) > 0 THEN
    SET v_IDVenta = p_IDTransaccion;
    SET v_IDTicket = (SELECT MAX(IDTransaccion) FROM Ticket WHERE IDTransaccionVenta = v_IDVenta);
  ELSE
    SET v_IDTicket = p_IDTransaccionTicket;
    SET v_IDVenta = (SELECT IDTransaccionVenta FROM Ticket WHERE IDTransaccion = v_IDTicket);
  END IF;
  SELECT P.AutoImpresor, P.Ticket, P.A4, P.Formato, P.Electronico, IFNULL(v_IDTicket, 0) AS IDTransaccion,
         V.IDTransaccion AS IDTransaccionVenta, P.ID AS IDPuntoExpedicion
  FROM Venta V JOIN PuntoExpedicion P ON P.IDEntidad = V.IDEntidad AND P.ID = V.IDPuntoExpedicion
  WHERE V.IDTransaccion = v_IDVenta AND (p_IDEntidad IS NULL OR V.IDEntidad = p_IDEntidad);
END $$

DELIMITER ;
