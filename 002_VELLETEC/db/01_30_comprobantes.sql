-- Vouchers: operations, movement types, voucher types, points of issue with their stamps.
-- Voucher numbers: a document that takes a number from a point of issue uses its ProximoNumero and
-- raises it by one in the same procedure (UPDATE PuntoExpedicion SET ProximoNumero = ProximoNumero + 1
-- WHERE IDEntidad = .. AND ID = ..); printed as ReferenciaSucursal-ReferenciaPunto-0000123.

-- Operations of the program (CSistema.ObtenerIDOperacion: SpOperacion finds or creates them).
CREATE TABLE Operacion (
  IDEntidad INT NOT NULL,
  ID INT NOT NULL,
  Descripcion VARCHAR(100) NOT NULL DEFAULT '',
  Codigo VARCHAR(20) NOT NULL DEFAULT '',
  FormName VARCHAR(100) NOT NULL DEFAULT '',
  PRIMARY KEY (IDEntidad, ID)
);

-- Kinds of stock movement of an operation (frmMovimientoStock).
CREATE TABLE TipoOperacion (
  IDEntidad INT NOT NULL,
  ID INT NOT NULL,
  IDOperacion INT NOT NULL,
  Descripcion VARCHAR(100) NOT NULL DEFAULT '',
  Entrada BIT(1) NOT NULL DEFAULT 0,
  Salida BIT(1) NOT NULL DEFAULT 0,
  Activo BIT(1) NOT NULL DEFAULT 1,
  PRIMARY KEY (IDEntidad, ID)
);

-- Columns as frmPuntoExpedicion inserts them.
CREATE TABLE TipoComprobante (
  IDEntidad INT NOT NULL,
  ID INT NOT NULL,
  Cliente BIT(1) NOT NULL DEFAULT 0,
  Proveedor BIT(1) NOT NULL DEFAULT 0,
  IDOperacion INT NOT NULL,
  Descripcion VARCHAR(100) NOT NULL DEFAULT '',
  Codigo VARCHAR(20) NOT NULL DEFAULT '',
  Resumen VARCHAR(50) NOT NULL DEFAULT '',
  Estado BIT(1) NOT NULL DEFAULT 1,
  ComprobanteTimbrado BIT(1) NOT NULL DEFAULT 0,
  CalcularIVA BIT(1) NOT NULL DEFAULT 1,
  IVAIncluido BIT(1) NOT NULL DEFAULT 1,
  LibroVenta BIT(1) NOT NULL DEFAULT 0,
  LibroCompra BIT(1) NOT NULL DEFAULT 0,
  Signo CHAR(1) NOT NULL DEFAULT '+',
  Autonumerico BIT(1) NOT NULL DEFAULT 1,
  Deposito BIT(1) NOT NULL DEFAULT 0,
  Restar BIT(1) NOT NULL DEFAULT 0,
  HechaukaTipoDocumento INT NOT NULL DEFAULT 0,
  HechaukaTimbradoReemplazar BIT(1) NOT NULL DEFAULT 0,
  HechaukaNumeroTimbrado VARCHAR(20) NOT NULL DEFAULT '',
  EsInterno BIT(1) NOT NULL DEFAULT 0,
  PRIMARY KEY (IDEntidad, ID)
);

-- Points of issue (stamp, range, next number). AutoImpresor / Electronico give TipoTimbrado; for an
-- auto-printer, Ticket or A4 (with the layout Formato) say how the invoice prints (SpConfiguracionImpresion).
CREATE TABLE PuntoExpedicion (
  IDEntidad INT NOT NULL,
  ID INT NOT NULL,
  IDTipoComprobante INT NOT NULL,
  IDSucursal INT NOT NULL,
  Referencia VARCHAR(20) NOT NULL DEFAULT '',          -- point number printed in voucher numbers (001)
  Descripcion VARCHAR(100) NOT NULL DEFAULT '',
  Timbrado VARCHAR(20) NOT NULL DEFAULT '',
  InicioVigencia DATETIME NOT NULL,
  Vencimiento DATETIME NOT NULL,
  NumeracionDesde INT NOT NULL DEFAULT 1,
  NumeracionHasta INT NOT NULL DEFAULT 9999999,
  ProximoNumero INT NOT NULL DEFAULT 1,
  Estado BIT(1) NOT NULL DEFAULT 1,
  AutoImpresor BIT(1) NOT NULL DEFAULT 0,
  Electronico BIT(1) NOT NULL DEFAULT 0,
  Ticket BIT(1) NOT NULL DEFAULT 1,
  A4 BIT(1) NOT NULL DEFAULT 0,
  Formato VARCHAR(100) NOT NULL DEFAULT '',
  PRIMARY KEY (IDEntidad, ID)
);

CREATE VIEW VTipoOperacion AS
  SELECT IDEntidad, ID, IDOperacion, Descripcion, Entrada, Salida, Activo FROM TipoOperacion;

CREATE VIEW VTipoComprobante AS
  SELECT T.IDEntidad, T.ID, T.Codigo, T.Descripcion, T.IDOperacion, O.Descripcion AS Operacion, O.FormName,
         T.Cliente, T.Proveedor, T.Estado, T.Resumen, T.Signo, T.Autonumerico, T.ComprobanteTimbrado, T.CalcularIVA,
         T.IVAIncluido, T.LibroVenta, T.LibroCompra, T.Deposito, T.Restar, T.EsInterno
  FROM TipoComprobante T LEFT JOIN Operacion O ON O.IDEntidad = T.IDEntidad AND O.ID = T.IDOperacion;

CREATE VIEW VPuntoExpedicion AS
  SELECT P.IDEntidad, P.ID, P.IDTipoComprobante, T.Descripcion AS TipoComprobante, T.Codigo AS `T. Comp.`,
         T.IDOperacion, P.IDSucursal, S.Descripcion AS Sucursal, S.Referencia AS ReferenciaSucursal,
         S.Direccion, S.Telefono, P.Referencia AS ReferenciaPunto, P.Descripcion, P.Timbrado, P.InicioVigencia,
         P.Vencimiento, P.NumeracionDesde, P.NumeracionHasta, P.ProximoNumero,
         CONCAT(S.Referencia, '-', P.Referencia, '-', LPAD(P.ProximoNumero, 7, '0')) AS ProximoComprobante,
         CONCAT(S.Referencia, '-', P.Referencia) AS TalonarioActual,
         CONCAT(P.NumeracionDesde, ' - ', P.NumeracionHasta) AS Rango,
         P.NumeracionHasta - P.ProximoNumero + 1 AS Saldo,
         CASE WHEN P.Electronico = 1 THEN 'ELECTRONICO' WHEN P.AutoImpresor = 1 THEN 'AUTOIMPRESOR' ELSE 'PREIMPRESO' END AS TipoTimbrado,
         P.Estado, P.AutoImpresor, P.Electronico, P.Ticket, P.A4, P.Formato
  FROM PuntoExpedicion P
  JOIN TipoComprobante T ON T.IDEntidad = P.IDEntidad AND T.ID = P.IDTipoComprobante
  JOIN Sucursal S ON S.IDEntidad = P.IDEntidad AND S.ID = P.IDSucursal;

DELIMITER $$

-- CSistema.ObtenerIDOperacion: the operation with this code (else this form name), created if missing.
CREATE PROCEDURE SpOperacion(p_IDEntidad INT, p_Descripcion VARCHAR(100), p_Codigo VARCHAR(20), p_FormName VARCHAR(100))
BEGIN
  DECLARE v_ID INT;
  SET v_ID = (SELECT ID FROM Operacion WHERE IDEntidad = p_IDEntidad AND Codigo = p_Codigo LIMIT 1);
  IF v_ID IS NULL THEN
    SET v_ID = (SELECT ID FROM Operacion WHERE IDEntidad = p_IDEntidad AND FormName = p_FormName ORDER BY ID LIMIT 1);
  END IF;
  IF v_ID IS NULL THEN
    SET v_ID = (SELECT IFNULL(MAX(ID), 0) + 1 FROM Operacion WHERE IDEntidad = p_IDEntidad);
    INSERT INTO Operacion (IDEntidad, ID, Descripcion, Codigo, FormName)
    VALUES (p_IDEntidad, v_ID, IFNULL(p_Descripcion, ''), IFNULL(p_Codigo, ''), IFNULL(p_FormName, ''));
  END IF;
  SELECT FBit(1) AS Procesado, 'Operacion encontrada' AS Mensaje, v_ID AS IDOperacion;
END $$

-- frmTipoComprobante (RPC). @Tipo is 'TRUE' for a customer voucher, 'FALSE' for a supplier one.
CREATE PROCEDURE SpTipoComprobante(p_IDEntidad INT, p_ID INT, p_Codigo VARCHAR(20), p_Tipo VARCHAR(10), p_IDOperacion INT,
  p_Descripcion VARCHAR(100), p_Estado TINYINT, p_Operacion VARCHAR(50), p_IDUsuario INT, p_IDTerminal INT,
  INOUT p_Mensaje VARCHAR(200), INOUT p_Procesado VARCHAR(5))
BEGIN
  DECLARE v_Op VARCHAR(50) DEFAULT UPPER(TRIM(IFNULL(p_Operacion, '')));
  DECLARE v_Cliente TINYINT DEFAULT UPPER(TRIM(IFNULL(p_Tipo, 'TRUE'))) IN ('TRUE', '1');
  SET p_Procesado = 'False', p_Codigo = TRIM(p_Codigo);
  IF v_Op NOT IN ('INS', 'UPD', 'DEL') THEN
    SET p_Mensaje = 'Operacion no valida!';
  ELSEIF v_Op IN ('UPD', 'DEL') AND NOT EXISTS (SELECT 1 FROM TipoComprobante WHERE IDEntidad = p_IDEntidad AND ID = p_ID) THEN
    SET p_Mensaje = 'El registro no existe!';
  ELSEIF v_Op = 'DEL' THEN
    IF EXISTS (SELECT 1 FROM PuntoExpedicion WHERE IDEntidad = p_IDEntidad AND IDTipoComprobante = p_ID) THEN
      SET p_Mensaje = 'El tipo de comprobante tiene puntos de expedicion, no se puede eliminar!';
    ELSE
      DELETE FROM TipoComprobante WHERE IDEntidad = p_IDEntidad AND ID = p_ID;
      SET p_Procesado = 'True', p_Mensaje = 'Registro eliminado!';
    END IF;
  ELSEIF NULLIF(p_Codigo, '') IS NULL OR NULLIF(TRIM(p_Descripcion), '') IS NULL THEN
    SET p_Mensaje = 'Debe ingresar un codigo y una descripcion validos!';
  ELSEIF NOT EXISTS (SELECT 1 FROM Operacion WHERE IDEntidad = p_IDEntidad AND ID = p_IDOperacion) THEN
    SET p_Mensaje = 'Seleccione una operacion valida!';
  ELSEIF EXISTS (SELECT 1 FROM TipoComprobante WHERE IDEntidad = p_IDEntidad AND IDOperacion = p_IDOperacion
                   AND Codigo = p_Codigo AND (v_Op = 'INS' OR ID <> p_ID)) THEN
    SET p_Mensaje = 'El codigo ya existe para esta operacion!';
  ELSEIF v_Op = 'INS' THEN
    IF p_ID IS NULL OR EXISTS (SELECT 1 FROM TipoComprobante WHERE IDEntidad = p_IDEntidad AND ID = p_ID) THEN
      SET p_ID = (SELECT IFNULL(MAX(ID), 0) + 1 FROM TipoComprobante WHERE IDEntidad = p_IDEntidad);
    END IF;
    INSERT INTO TipoComprobante (IDEntidad, ID, Cliente, Proveedor, IDOperacion, Descripcion, Codigo, Resumen, Estado,
                                 LibroVenta, LibroCompra)
    VALUES (p_IDEntidad, p_ID, v_Cliente, NOT v_Cliente, p_IDOperacion, TRIM(p_Descripcion), p_Codigo,
            LEFT(TRIM(p_Descripcion), 50), IFNULL(p_Estado, 1), v_Cliente, NOT v_Cliente);
    SET p_Procesado = 'True', p_Mensaje = 'Registro guardado!';
  ELSE
    UPDATE TipoComprobante SET Codigo = p_Codigo, Descripcion = TRIM(p_Descripcion), IDOperacion = p_IDOperacion,
           Cliente = v_Cliente, Proveedor = NOT v_Cliente, LibroVenta = v_Cliente, LibroCompra = NOT v_Cliente,
           Estado = IFNULL(p_Estado, Estado)
     WHERE IDEntidad = p_IDEntidad AND ID = p_ID;
    SET p_Procesado = 'True', p_Mensaje = 'Registro guardado!';
  END IF;
END $$

-- frmPuntoExpedicion (RPC).
CREATE PROCEDURE SpPuntoExpedicion(p_IDEntidad INT, p_ID INT, p_IDTipoComprobante INT, p_Timbrado VARCHAR(20),
  p_Vencimiento DATETIME, p_InicioVigencia DATETIME, p_IDSucursal INT, p_Referencia VARCHAR(20),
  p_NumeracionDesde DECIMAL(18,2), p_NumeracionHasta DECIMAL(18,2), p_Descripcion VARCHAR(100), p_Estado TINYINT,
  p_Operacion VARCHAR(50), p_AutoImpresor TINYINT, p_Electronico TINYINT, p_IDUsuario INT, p_IDTerminal INT,
  INOUT p_Mensaje VARCHAR(200), INOUT p_Procesado VARCHAR(5))
BEGIN
  DECLARE v_Op VARCHAR(50) DEFAULT UPPER(TRIM(IFNULL(p_Operacion, '')));
  SET p_Procesado = 'False', p_NumeracionDesde = IFNULL(p_NumeracionDesde, 1), p_NumeracionHasta = IFNULL(p_NumeracionHasta, 9999999);
  IF v_Op NOT IN ('INS', 'UPD', 'DEL') THEN
    SET p_Mensaje = 'Operacion no valida!';
  ELSEIF v_Op IN ('UPD', 'DEL') AND NOT EXISTS (SELECT 1 FROM PuntoExpedicion WHERE IDEntidad = p_IDEntidad AND ID = p_ID) THEN
    SET p_Mensaje = 'El registro no existe!';
  ELSEIF v_Op = 'DEL' THEN
    DELETE FROM PuntoExpedicion WHERE IDEntidad = p_IDEntidad AND ID = p_ID;
    SET p_Procesado = 'True', p_Mensaje = 'Registro eliminado!';
  ELSEIF NOT EXISTS (SELECT 1 FROM TipoComprobante WHERE IDEntidad = p_IDEntidad AND ID = p_IDTipoComprobante) THEN
    SET p_Mensaje = 'Seleccione un tipo de comprobante valido!';
  ELSEIF NOT EXISTS (SELECT 1 FROM Sucursal WHERE IDEntidad = p_IDEntidad AND ID = p_IDSucursal) THEN
    SET p_Mensaje = 'Seleccione una sucursal valida!';
  ELSEIF NULLIF(TRIM(p_Timbrado), '') IS NULL THEN
    SET p_Mensaje = 'Debe ingresar el timbrado!';
  ELSEIF p_NumeracionDesde < 1 OR p_NumeracionHasta < p_NumeracionDesde THEN
    SET p_Mensaje = 'La numeracion no es valida!';
  ELSEIF v_Op = 'INS' THEN
    IF p_ID IS NULL OR EXISTS (SELECT 1 FROM PuntoExpedicion WHERE IDEntidad = p_IDEntidad AND ID = p_ID) THEN
      SET p_ID = (SELECT IFNULL(MAX(ID), 0) + 1 FROM PuntoExpedicion WHERE IDEntidad = p_IDEntidad);
    END IF;
    INSERT INTO PuntoExpedicion (IDEntidad, ID, IDTipoComprobante, IDSucursal, Referencia, Descripcion, Timbrado,
                                 InicioVigencia, Vencimiento, NumeracionDesde, NumeracionHasta, ProximoNumero, Estado,
                                 AutoImpresor, Electronico)
    VALUES (p_IDEntidad, p_ID, p_IDTipoComprobante, p_IDSucursal, IFNULL(p_Referencia, ''), IFNULL(p_Descripcion, ''),
            TRIM(p_Timbrado), IFNULL(p_InicioVigencia, CURDATE()), IFNULL(p_Vencimiento, CURDATE() + INTERVAL 1 YEAR),
            p_NumeracionDesde, p_NumeracionHasta, p_NumeracionDesde, IFNULL(p_Estado, 1), IFNULL(p_AutoImpresor, 0),
            IFNULL(p_Electronico, 0));
    SET p_Procesado = 'True', p_Mensaje = 'Registro guardado!';
  ELSE
    UPDATE PuntoExpedicion SET IDTipoComprobante = p_IDTipoComprobante, IDSucursal = p_IDSucursal,
           Referencia = IFNULL(p_Referencia, Referencia), Descripcion = IFNULL(p_Descripcion, Descripcion),
           Timbrado = TRIM(p_Timbrado), InicioVigencia = IFNULL(p_InicioVigencia, InicioVigencia),
           Vencimiento = IFNULL(p_Vencimiento, Vencimiento), NumeracionDesde = p_NumeracionDesde,
           NumeracionHasta = p_NumeracionHasta, ProximoNumero = GREATEST(ProximoNumero, p_NumeracionDesde),
           Estado = IFNULL(p_Estado, Estado), AutoImpresor = IFNULL(p_AutoImpresor, AutoImpresor),
           Electronico = IFNULL(p_Electronico, Electronico)
     WHERE IDEntidad = p_IDEntidad AND ID = p_ID;
    SET p_Procesado = 'True', p_Mensaje = 'Registro guardado!';
  END IF;
END $$

-- frmPuntoExpedicionAutoImpresor (RPC): how an auto-printer point prints (SpConfiguracionImpresion reads it).
CREATE PROCEDURE SpPuntoExpedicionAutoImpresor(p_IDEntidad INT, p_IDPuntoExpedicion INT, p_Ticket TINYINT, p_A4 TINYINT,
  p_Formato VARCHAR(100), p_IDUsuario INT, p_IDTerminal INT, INOUT p_Mensaje VARCHAR(200), INOUT p_Procesado VARCHAR(5))
BEGIN
  SET p_Procesado = 'False';
  IF NOT EXISTS (SELECT 1 FROM PuntoExpedicion WHERE IDEntidad = p_IDEntidad AND ID = p_IDPuntoExpedicion) THEN
    SET p_Mensaje = 'El punto de expedicion no existe!';
  ELSEIF IFNULL(p_Ticket, 0) = IFNULL(p_A4, 0) THEN
    SET p_Mensaje = 'Seleccione como se imprime: Ticket o A4!';
  ELSEIF p_A4 = 1 AND NULLIF(TRIM(p_Formato), '') IS NULL THEN
    SET p_Mensaje = 'Seleccione un formato valido!';
  ELSE
    UPDATE PuntoExpedicion SET Ticket = p_Ticket, A4 = p_A4, Formato = IFNULL(TRIM(p_Formato), '')
    WHERE IDEntidad = p_IDEntidad AND ID = p_IDPuntoExpedicion;
    SET p_Procesado = 'True', p_Mensaje = 'Registro guardado!';
  END IF;
END $$

DELIMITER ;
