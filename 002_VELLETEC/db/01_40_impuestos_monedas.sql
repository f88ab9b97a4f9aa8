-- Taxes and currencies. A total with tax included splits as
-- TotalDiscriminado = Total / FactorDiscriminado and TotalImpuesto = Total / FactorImpuesto
-- (10 %: 1.1 and 11; 5 %: 1.05 and 21; exempt: 1 and 0). Referencia is what CDetalleImpuesto
-- looks taxes up by: '10%', '5%', 'EX'. Currency 1 is the local one (rate 1).

CREATE TABLE Impuesto (
  IDEntidad INT NOT NULL,
  ID INT NOT NULL,
  Descripcion VARCHAR(50) NOT NULL DEFAULT '',
  Referencia VARCHAR(10) NOT NULL DEFAULT '',
  FactorDiscriminado DECIMAL(18,4) NOT NULL DEFAULT 1,
  FactorImpuesto DECIMAL(18,4) NOT NULL DEFAULT 0,
  Estado BIT(1) NOT NULL DEFAULT 1,
  PRIMARY KEY (IDEntidad, ID)
);

-- Tax totals of a document (any IDTransaccion), one row per tax.
CREATE TABLE DetalleImpuesto (
  IDEntidad INT NOT NULL,
  IDTransaccion INT NOT NULL,
  IDImpuesto INT NOT NULL,
  Total DECIMAL(18,2) NOT NULL DEFAULT 0,
  TotalImpuesto DECIMAL(18,2) NOT NULL DEFAULT 0,
  TotalDiscriminado DECIMAL(18,2) NOT NULL DEFAULT 0,
  TotalDescuento DECIMAL(18,2) NOT NULL DEFAULT 0,
  PRIMARY KEY (IDTransaccion, IDImpuesto),
  KEY (IDEntidad)
);

CREATE TABLE Moneda (
  IDEntidad INT NOT NULL,
  ID INT NOT NULL,
  Descripcion VARCHAR(50) NOT NULL DEFAULT '',
  Referencia VARCHAR(10) NOT NULL DEFAULT '',
  Decimales BIT(1) NOT NULL DEFAULT 0,
  Multiplica BIT(1) NOT NULL DEFAULT 1,   -- local amount = foreign amount * rate
  Divide BIT(1) NOT NULL DEFAULT 0,
  Estado BIT(1) NOT NULL DEFAULT 1,
  Bandera LONGBLOB NULL,
  PRIMARY KEY (IDEntidad, ID)
);

CREATE TABLE Cotizacion (
  IDEntidad INT NOT NULL,
  ID INT NOT NULL AUTO_INCREMENT,
  IDMoneda INT NOT NULL,
  Fecha DATETIME NOT NULL DEFAULT CURRENT_TIMESTAMP,
  Cotizacion DECIMAL(18,4) NOT NULL,
  PRIMARY KEY (ID),
  KEY (IDEntidad, IDMoneda, Fecha)
);

CREATE VIEW VImpuesto AS
  SELECT IDEntidad, ID, Descripcion, Referencia, FactorDiscriminado, FactorImpuesto, Estado FROM Impuesto;

-- frmGasto: an empty row per tax for a new expense, and the saved rows of one.
CREATE VIEW VImpuestoGridView AS
  SELECT IDEntidad, ID, Descripcion AS Impuesto, 0 AS IDTransaccion, FactorDiscriminado, FactorImpuesto,
         CAST(0 AS DECIMAL(18,2)) AS Total, CAST(0 AS DECIMAL(18,2)) AS IVA, CAST(0 AS DECIMAL(18,2)) AS Neto
  FROM Impuesto WHERE Estado = 1;

CREATE VIEW VImpuestoGridViewTransaccion AS
  SELECT I.IDEntidad, I.ID, I.Descripcion AS Impuesto, D.IDTransaccion, I.FactorDiscriminado, I.FactorImpuesto,
         D.Total, D.TotalImpuesto AS IVA, D.TotalDiscriminado AS Neto
  FROM DetalleImpuesto D JOIN Impuesto I ON I.IDEntidad = D.IDEntidad AND I.ID = D.IDImpuesto;

CREATE VIEW VMoneda AS
  SELECT IDEntidad, ID, Descripcion, Referencia, Decimales, Multiplica, Divide, Estado FROM Moneda;

-- frmConfiguracion's system currency combo (ImageComboBoxEdit with the flag image).
CREATE VIEW VMonedaSistema AS
  SELECT IDEntidad, ID AS IDMonedaSistema, Referencia AS Codigo, Descripcion, Bandera FROM Moneda;

CREATE VIEW VCotizacion AS
  SELECT C.IDEntidad, C.ID, C.IDMoneda, M.Descripcion AS Moneda, M.Referencia, C.Fecha, C.Cotizacion
  FROM Cotizacion C JOIN Moneda M ON M.IDEntidad = C.IDEntidad AND M.ID = C.IDMoneda;

DELIMITER $$

-- CSistema.CotizacionDelDia: the currency's latest rate up to today (1 when it has none).
CREATE FUNCTION FCotizacionAlDia(p_IDMoneda INT, p_IDOperacion INT) RETURNS DECIMAL(18,4) READS SQL DATA
  RETURN IFNULL((SELECT Cotizacion FROM Cotizacion WHERE IDMoneda = p_IDMoneda AND Fecha < CURDATE() + INTERVAL 1 DAY
                 ORDER BY Fecha DESC, ID DESC LIMIT 1), 1) $$

-- CDetalleImpuesto / CFormaPago (RPC, INS) and frmGasto (batch, only Total: the tax parts are computed).
CREATE PROCEDURE SpDetalleImpuesto(p_IDEntidad INT, p_IDTransaccion INT, p_IDImpuesto INT, p_Total DECIMAL(18,2),
  p_TotalImpuesto DECIMAL(18,2), p_TotalDiscriminado DECIMAL(18,2), p_TotalDescuento DECIMAL(18,2),
  p_Operacion VARCHAR(50), p_IDUsuario INT, p_IDTerminal INT, INOUT p_Mensaje VARCHAR(200), INOUT p_Procesado VARCHAR(5))
BEGIN
  DECLARE v_Procesado BIT(1) DEFAULT 0;
  DECLARE v_Op VARCHAR(50) DEFAULT UPPER(TRIM(IFNULL(p_Operacion, 'INS')));
  DECLARE v_FD, v_FI DECIMAL(18,4);
  SET v_FD = (SELECT FactorDiscriminado FROM Impuesto WHERE IDEntidad = p_IDEntidad AND ID = p_IDImpuesto),
      v_FI = (SELECT FactorImpuesto FROM Impuesto WHERE IDEntidad = p_IDEntidad AND ID = p_IDImpuesto);
  IF p_IDTransaccion IS NULL THEN
    SET p_Mensaje = 'Falta el numero de transaccion!';
  ELSEIF v_Op = 'DEL' THEN
    DELETE FROM DetalleImpuesto WHERE IDTransaccion = p_IDTransaccion AND (p_IDImpuesto IS NULL OR IDImpuesto = p_IDImpuesto);
    SET v_Procesado = 1, p_Mensaje = 'Registro eliminado!';
  ELSEIF v_Op <> 'INS' THEN
    SET p_Mensaje = 'Operacion no valida!';
  ELSEIF v_FD IS NULL THEN
    SET p_Mensaje = 'El impuesto no existe!';
  ELSE
    SET p_Total = IFNULL(p_Total, 0);
    INSERT INTO DetalleImpuesto (IDEntidad, IDTransaccion, IDImpuesto, Total, TotalImpuesto, TotalDiscriminado, TotalDescuento)
    VALUES (p_IDEntidad, p_IDTransaccion, p_IDImpuesto, p_Total,
            IFNULL(p_TotalImpuesto, IF(v_FI = 0, 0, ROUND(p_Total / v_FI, 2))),
            IFNULL(p_TotalDiscriminado, ROUND(p_Total / v_FD, 2)), IFNULL(p_TotalDescuento, 0))
    ON DUPLICATE KEY UPDATE Total = VALUES(Total), TotalImpuesto = VALUES(TotalImpuesto),
       TotalDiscriminado = VALUES(TotalDiscriminado), TotalDescuento = VALUES(TotalDescuento);
    SET v_Procesado = 1, p_Mensaje = 'Registro guardado!';
  END IF;
  SET p_Procesado = IF(v_Procesado = 1, 'True', 'False');
  SELECT v_Procesado AS Procesado, p_Mensaje AS Mensaje;
END $$

DELIMITER ;
