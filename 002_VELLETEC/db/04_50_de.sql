-- Electronic documents (class CDE, frmFacturacionElectronica, frmTicketFactura) and the
-- PentaAPI sales feed (CPentaAPI). CDE keeps one row per electronic document it generates (the
-- document as sent, its code CDC and its state as the e-invoicing service answered) and one row per
-- answer of the service. SpViewPentaAPI reads VVenta and the sale's DetalleImpuesto.

CREATE TABLE DocumentoElectronico (
  IDEntidad INT NOT NULL,
  IDTransaccion INT NOT NULL PRIMARY KEY,          -- the sale or credit note
  Documento VARCHAR(30) NOT NULL DEFAULT '',       -- FACTURA / NOTA DE CREDITO
  Comprobante VARCHAR(30) NOT NULL DEFAULT '',
  Fecha DATETIME NOT NULL,
  RazonSocial VARCHAR(200) NOT NULL DEFAULT '',
  Total DECIMAL(18,2) NOT NULL DEFAULT 0,
  CDC VARCHAR(64) NOT NULL DEFAULT '',
  Estado VARCHAR(50) NOT NULL DEFAULT 'GENERADO',  -- GENERADO, APROBADO, RECHAZADO, CANCELADO, INUTILIZADO
  DEEnviado BIT(1) NOT NULL DEFAULT 0,
  DEAprobado BIT(1) NOT NULL DEFAULT 0,
  DERechazado BIT(1) NOT NULL DEFAULT 0,
  DECancelado BIT(1) NOT NULL DEFAULT 0,
  DEInutilizado BIT(1) NOT NULL DEFAULT 0,
  Archivo LONGTEXT NULL,                           -- the document (JSON) as generated and sent
  FechaGenerado DATETIME NOT NULL DEFAULT CURRENT_TIMESTAMP,
  KEY (IDEntidad, Fecha)
);

-- Every request CDE made for a document and what the service answered (frmFacturacionElectronica's
-- lower grid).
CREATE TABLE DocumentoElectronicoRespuesta (
  IDEntidad INT NOT NULL,
  ID INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  IDTransaccion INT NOT NULL,
  Fecha DATETIME NOT NULL DEFAULT CURRENT_TIMESTAMP,
  Operacion VARCHAR(30) NOT NULL DEFAULT '',       -- ENVIO, CONSULTA, CANCELACION, INUTILIZACION, REENVIO MAIL
  Resultado VARCHAR(20) NOT NULL DEFAULT '',       -- ACEPTADO / RECHAZADO
  Estado VARCHAR(50) NOT NULL DEFAULT '',
  Codigo VARCHAR(20) NOT NULL DEFAULT '',
  Mensaje VARCHAR(500) NOT NULL DEFAULT '',
  KEY (IDTransaccion)
);

CREATE VIEW VDEComprobante AS
  SELECT IDEntidad, IDTransaccion, Documento, Comprobante, Fecha, RazonSocial, Total, CDC, Estado,
         DEEnviado, DEAprobado, DERechazado, DECancelado, DEInutilizado, Archivo
  FROM DocumentoElectronico;

DELIMITER $$

-- CDE (RPC, result row): GENERAR keeps the document generated for a sale or credit note (refused once
-- approved); RESPUESTA keeps an answer of the service and takes the document's state from it.
CREATE PROCEDURE SpDocumentoElectronico(p_IDEntidad INT, p_IDTransaccion INT, p_Operacion VARCHAR(50),
  p_Documento VARCHAR(30), p_Comprobante VARCHAR(30), p_Fecha DATETIME, p_RazonSocial VARCHAR(200),
  p_Total DECIMAL(18,2), p_Archivo LONGTEXT, p_Evento VARCHAR(30), p_Resultado VARCHAR(20), p_Estado VARCHAR(50),
  p_Codigo VARCHAR(20), p_CDC VARCHAR(64), p_Respuesta VARCHAR(500))
BEGIN
  DECLARE v_Procesado BIT(1) DEFAULT 0;
  DECLARE v_Mensaje VARCHAR(200);
  DECLARE v_Op VARCHAR(50) DEFAULT UPPER(TRIM(IFNULL(p_Operacion, '')));
  DECLARE v_Estado VARCHAR(50) DEFAULT UPPER(TRIM(IFNULL(p_Estado, '')));
  IF p_IDTransaccion IS NULL THEN
    SET v_Mensaje = 'Falta el numero de transaccion!';
  ELSEIF v_Op = 'GENERAR' THEN
    IF EXISTS (SELECT 1 FROM DocumentoElectronico WHERE IDTransaccion = p_IDTransaccion AND DEAprobado = 1) THEN
      SET v_Mensaje = 'El documento ya fue aprobado y no se genera de nuevo!';
    ELSE
      INSERT INTO DocumentoElectronico (IDEntidad, IDTransaccion, Documento, Comprobante, Fecha, RazonSocial, Total, Archivo)
      VALUES (p_IDEntidad, p_IDTransaccion, IFNULL(p_Documento, ''), IFNULL(p_Comprobante, ''), IFNULL(p_Fecha, NOW()),
              IFNULL(p_RazonSocial, ''), IFNULL(p_Total, 0), p_Archivo)
      ON DUPLICATE KEY UPDATE Documento = VALUES(Documento), Comprobante = VALUES(Comprobante), Fecha = VALUES(Fecha),
         RazonSocial = VALUES(RazonSocial), Total = VALUES(Total), Archivo = VALUES(Archivo), FechaGenerado = NOW();
      SET v_Procesado = 1, v_Mensaje = 'Documento generado!';
    END IF;
  ELSEIF v_Op = 'RESPUESTA' THEN
    IF NOT EXISTS (SELECT 1 FROM DocumentoElectronico WHERE IDEntidad = p_IDEntidad AND IDTransaccion = p_IDTransaccion) THEN
      SET v_Mensaje = 'El documento no fue generado!';
    ELSE
      INSERT INTO DocumentoElectronicoRespuesta (IDEntidad, IDTransaccion, Operacion, Resultado, Estado, Codigo, Mensaje)
      VALUES (p_IDEntidad, p_IDTransaccion, IFNULL(p_Evento, ''), IFNULL(p_Resultado, ''), v_Estado, IFNULL(p_Codigo, ''),
              LEFT(IFNULL(p_Respuesta, ''), 500));
      UPDATE DocumentoElectronico SET
        CDC = IFNULL(NULLIF(TRIM(p_CDC), ''), CDC),
        DEEnviado = CASE WHEN v_Estado IN ('APROBADO', 'CANCELADO') THEN 1 WHEN v_Estado = 'RECHAZADO' THEN 0 ELSE DEEnviado END,
        DEAprobado = CASE WHEN v_Estado IN ('APROBADO', 'CANCELADO') THEN 1 WHEN v_Estado = 'RECHAZADO' THEN 0 ELSE DEAprobado END,
        DERechazado = CASE WHEN v_Estado = 'RECHAZADO' THEN 1 WHEN v_Estado IN ('APROBADO', 'CANCELADO') THEN 0 ELSE DERechazado END,
        DECancelado = IF(v_Estado = 'CANCELADO', 1, DECancelado),
        DEInutilizado = IF(v_Estado = 'INUTILIZADO', 1, DEInutilizado),
        Estado = IF(v_Estado IN ('APROBADO', 'RECHAZADO', 'CANCELADO', 'INUTILIZADO'), v_Estado, Estado)
      WHERE IDTransaccion = p_IDTransaccion;
      SET v_Procesado = 1, v_Mensaje = 'Respuesta registrada!';
    END IF;
  ELSE
    SET v_Mensaje = 'Operacion no valida!';
  END IF;
  SELECT v_Procesado AS Procesado, v_Mensaje AS Mensaje;
END $$

-- frmFacturacionElectronica: COMPROBANTE lists the documents by number or by the days from @Desde to @Hasta
-- (both sent as midnight), ESTADODE the answers of one document, newest first.
CREATE PROCEDURE SPViewDEAdministrar(p_IDEntidad INT, p_Comprobante VARCHAR(50), p_Desde DATETIME, p_Hasta DATETIME,
  p_Filtro VARCHAR(200), p_Tipo VARCHAR(50), p_IDTransaccion INT)
BEGIN
  DECLARE v_Tipo VARCHAR(50) DEFAULT UPPER(TRIM(IFNULL(p_Tipo, 'COMPROBANTE')));
  DECLARE v_Filtro VARCHAR(200) DEFAULT NULLIF(TRIM(p_Filtro), '');
  IF v_Tipo = 'COMPROBANTE' THEN
    SELECT IDEntidad, IDTransaccion, Documento, Comprobante, Fecha, RazonSocial, Total, CDC, Estado,
           DEEnviado, DEAprobado, DERechazado, DECancelado, DEInutilizado
    FROM DocumentoElectronico
    WHERE IDEntidad = p_IDEntidad
      AND (NULLIF(TRIM(p_Comprobante), '') IS NULL OR Comprobante LIKE CONCAT('%', TRIM(p_Comprobante), '%'))
      AND (p_Desde IS NULL OR Fecha >= DATE(p_Desde)) AND (p_Hasta IS NULL OR Fecha < DATE(p_Hasta) + INTERVAL 1 DAY)
      AND (v_Filtro IS NULL OR RazonSocial LIKE CONCAT('%', v_Filtro, '%') OR Estado = v_Filtro)
    ORDER BY Fecha DESC, Comprobante DESC;
  ELSEIF v_Tipo = 'ESTADODE' THEN
    SELECT Fecha, Operacion, Resultado, Estado, Codigo, Mensaje
    FROM DocumentoElectronicoRespuesta
    WHERE IDEntidad = p_IDEntidad AND IDTransaccion = p_IDTransaccion
    ORDER BY ID DESC;
  ELSE
    SELECT 'Tipo de consulta no valido!' AS Mensaje;
  END IF;
END $$

-- frmFacturacionElectronica ELIMINAR: removes the electronic document of a sale (or credit note) and
-- its answers, while it was never approved; an approved one is cancelled instead.
CREATE PROCEDURE SpDocumentoElectronicoEliminar(p_IDEntidad INT, p_IDTransaccion INT, p_Documento VARCHAR(30))
BEGIN
  DECLARE v_Procesado BIT(1) DEFAULT 0;
  DECLARE v_Mensaje VARCHAR(200);
  IF NOT EXISTS (SELECT 1 FROM DocumentoElectronico WHERE IDEntidad = p_IDEntidad AND IDTransaccion = p_IDTransaccion
                 AND Documento = p_Documento) THEN
    SET v_Mensaje = 'No se encontro el documento electronico!';
  ELSEIF EXISTS (SELECT 1 FROM DocumentoElectronico WHERE IDTransaccion = p_IDTransaccion AND DEAprobado = 1) THEN
    SET v_Mensaje = 'El documento fue aprobado: no se puede eliminar, debe anularse!';
  ELSE
    DELETE FROM DocumentoElectronicoRespuesta WHERE IDTransaccion = p_IDTransaccion;
    DELETE FROM DocumentoElectronico WHERE IDTransaccion = p_IDTransaccion;
    SET v_Procesado = 1, v_Mensaje = 'Documento electronico eliminado!';
  END IF;
  SELECT v_Procesado AS Procesado, v_Mensaje AS Mensaje;
END $$

CREATE PROCEDURE SpVentaDEEliminar(p_IDEntidad INT, p_IDTransaccion INT, p_IDUsuario INT, p_IDSucursal INT,
  p_IDDeposito INT, p_IDTerminal INT)
  CALL SpDocumentoElectronicoEliminar(p_IDEntidad, p_IDTransaccion, 'FACTURA') $$

CREATE PROCEDURE SpNotaCreditoDEEliminar(p_IDEntidad INT, p_IDTransaccion INT, p_IDUsuario INT, p_IDSucursal INT,
  p_IDDeposito INT, p_IDTerminal INT)
  CALL SpDocumentoElectronicoEliminar(p_IDEntidad, p_IDTransaccion, 'NOTA DE CREDITO') $$

-- CPentaAPI: the sale as the sales feed posts it (FACTURA) or its cancellation (ANULACION); amounts in
-- guaranies without decimals, split by the sale's taxes (DetalleImpuesto: 10%, 5%, exempt).
CREATE PROCEDURE SpViewPentaAPI(p_IDEntidad INT, p_IDTransaccion INT, p_Tipo VARCHAR(50))
BEGIN
  SELECT V.IDEntidad, V.IDTransaccion, DATE_FORMAT(V.FechaEmision, '%Y-%m-%d') AS Fecha, V.Comprobante,
         CAST(ROUND(IFNULL(SUM(IF(I.Referencia = '10%', D.Total, 0)), 0)) AS CHAR) AS Gravada10,
         CAST(ROUND(IFNULL(SUM(IF(I.Referencia = '5%', D.Total, 0)), 0)) AS CHAR) AS Gravada5,
         CAST(ROUND(IFNULL(SUM(IF(I.Referencia = 'EX', D.Total, 0)), 0)) AS CHAR) AS Exenta,
         CAST(ROUND(V.Total) AS CHAR) AS Total, V.Cliente, V.RUC, IF(V.Anulado = 1, 'S', 'N') AS Anulado
  FROM VVenta V
  LEFT JOIN DetalleImpuesto D ON D.IDTransaccion = V.IDTransaccion
  LEFT JOIN Impuesto I ON I.IDEntidad = D.IDEntidad AND I.ID = D.IDImpuesto
  WHERE V.IDEntidad = p_IDEntidad AND V.IDTransaccion = p_IDTransaccion
    AND (UPPER(TRIM(IFNULL(p_Tipo, 'FACTURA'))) = 'FACTURA' OR V.Anulado = 1)
  GROUP BY V.IDEntidad, V.IDTransaccion, V.FechaEmision, V.Comprobante, V.Total, V.Cliente, V.RUC, V.Anulado;
END $$

DELIMITER ;

-- Demo: the e-invoicing service's stand-in (stubs/WebServices, started by stubs/start) and points of
-- issue with an electronic stamp for invoices and credit notes.
UPDATE ConfiguracionesTPV SET DEURLBase = 'http://127.0.0.1:8093/', DEToken = 'demo-de-token',
  ActividadEconomica = 'COMERCIO AL POR MENOR' WHERE IDEntidad = 1;

INSERT INTO PuntoExpedicion (IDEntidad, ID, IDTipoComprobante, IDSucursal, Referencia, Descripcion, Timbrado, InicioVigencia,
                             Vencimiento, NumeracionDesde, NumeracionHasta, ProximoNumero, AutoImpresor, Electronico, Ticket) VALUES
  (1, 4, 1, 1, '003', 'FACTURA ELECTRONICA', '16000001', CURDATE() - INTERVAL 1 MONTH, CURDATE() + INTERVAL 11 MONTH, 1, 9999999, 1, 0, 1, 0),
  (1, 5, 2, 1, '003', 'NOTA DE CREDITO ELECTRONICA', '16000001', CURDATE() - INTERVAL 1 MONTH, CURDATE() + INTERVAL 11 MONTH, 1, 9999999, 1, 0, 1, 0);
