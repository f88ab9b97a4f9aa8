-- The fiscal books and RG 90. A document enters the sales book (VLibroVenta) when its voucher
-- type has LibroVenta (invoices, and the processed credit notes with the negative sign of
-- their type), the purchase book (VLibroCompra) when its type has LibroCompra (purchases and expenses
-- of the 02_* files, processed supplier credit notes negative). Amounts split by tax rate, the rate being
-- (FactorDiscriminado - 1) * 100: GRAVADO = amount without tax, IVA = the tax, Exento = exempt, so
-- Exento + GRAVADO5% + IVA5% + GRAVADO10% + IVA10% = TOTAL. An annulled document stays in the book
-- with amounts 0. RG 90 (SpRG90) lists the same documents in the tax office's file layout.

CREATE VIEW VLibroVenta AS
  SELECT X.IDEntidad, X.IDTransaccion, X.IDSucursal, IFNULL(S.Descripcion, '') AS Sucursal, DATE_FORMAT(X.FechaEmision, '%Y-%m') AS AñoMes,
         TC.Descripcion AS Grupo1, X.IDTipoComprobante, X.FechaEmision, X.Comprobante, X.Timbrado, IFNULL(C.RazonSocial, '') AS RazonSocial,
         IFNULL(C.RUC, '') AS RUC, C.CI, X.IDCliente, X.Credito, X.Anulado, X.ComprobanteAsociado, X.TimbradoAsociado,
         IF(TC.HechaukaTipoDocumento > 0, TC.HechaukaTipoDocumento, IF(TC.Signo = '-', 110, 109)) AS TipoDocumento,
         IF(X.Anulado = 1, 0, IF(TC.Signo = '-', -1, 1)) * IFNULL(I.Exento, 0) AS Exento,
         IF(X.Anulado = 1, 0, IF(TC.Signo = '-', -1, 1)) * IFNULL(I.G5, 0) AS `GRAVADO5%`,
         IF(X.Anulado = 1, 0, IF(TC.Signo = '-', -1, 1)) * IFNULL(I.G10, 0) AS `GRAVADO10%`,
         IF(X.Anulado = 1, 0, IF(TC.Signo = '-', -1, 1)) * IFNULL(I.I5, 0) AS `IVA5%`,
         IF(X.Anulado = 1, 0, IF(TC.Signo = '-', -1, 1)) * IFNULL(I.I10, 0) AS `IVA10%`,
         IF(X.Anulado = 1, 0, IF(TC.Signo = '-', -1, 1)) * X.Total AS TOTAL
  FROM (SELECT V.IDEntidad, V.IDTransaccion, V.IDSucursal, V.IDTipoComprobante, V.FechaEmision, V.Comprobante, V.Timbrado, V.IDCliente,
               V.Credito, V.Anulado, V.Total, '' AS ComprobanteAsociado, '' AS TimbradoAsociado
        FROM Venta V
        UNION ALL
        SELECT N.IDEntidad, N.IDTransaccion, N.IDSucursal, N.IDTipoComprobante, N.FechaEmision, N.Comprobante, N.Timbrado, N.IDCliente,
               IFNULL(V.Credito, 0), N.Anulado, N.Total, IFNULL(V.Comprobante, ''), IFNULL(V.Timbrado, '')
        FROM NotaCredito N LEFT JOIN Venta V ON V.IDTransaccion = N.IDTransaccionVenta
        WHERE N.Procesado = 1) X
  JOIN TipoComprobante TC ON TC.IDEntidad = X.IDEntidad AND TC.ID = X.IDTipoComprobante AND TC.LibroVenta = 1
  LEFT JOIN (SELECT D.IDTransaccion,
                    SUM(IF(M.FactorDiscriminado = 1, D.Total, 0)) AS Exento,
                    SUM(IF(ROUND((M.FactorDiscriminado - 1) * 100) = 5, D.TotalDiscriminado, 0)) AS G5,
                    SUM(IF(ROUND((M.FactorDiscriminado - 1) * 100) = 5, D.TotalImpuesto, 0)) AS I5,
                    SUM(IF(ROUND((M.FactorDiscriminado - 1) * 100) = 10, D.TotalDiscriminado, 0)) AS G10,
                    SUM(IF(ROUND((M.FactorDiscriminado - 1) * 100) = 10, D.TotalImpuesto, 0)) AS I10
             FROM DetalleImpuesto D JOIN Impuesto M ON M.IDEntidad = D.IDEntidad AND M.ID = D.IDImpuesto
             GROUP BY D.IDTransaccion) I ON I.IDTransaccion = X.IDTransaccion
  LEFT JOIN Sucursal S ON S.IDEntidad = X.IDEntidad AND S.ID = X.IDSucursal
  LEFT JOIN Cliente C ON C.IDEntidad = X.IDEntidad AND C.ID = X.IDCliente;

CREATE VIEW VLibroCompra AS
  SELECT X.IDEntidad, X.IDTransaccion, X.IDSucursal, IFNULL(S.Descripcion, '') AS Sucursal, DATE_FORMAT(X.Fecha, '%Y-%m') AS AñoMes,
         TC.Resumen AS Grupo1, X.IDTipoComprobante, X.Fecha, X.Comprobante, X.Timbrado, IFNULL(P.RazonSocial, '') AS RazonSocial,
         IFNULL(P.RUC, '') AS RUC, X.IDProveedor, X.Credito, X.Anulado,
         IF(TC.HechaukaTipoDocumento > 0, TC.HechaukaTipoDocumento, IF(TC.Signo = '-', 110, 109)) AS TipoDocumento,
         IF(X.Anulado = 1, 0, IF(TC.Signo = '-', -1, 1)) * IFNULL(I.Exento, 0) AS Exento,
         IF(X.Anulado = 1, 0, IF(TC.Signo = '-', -1, 1)) * IFNULL(I.G5, 0) AS `GRAVADO5%`,
         IF(X.Anulado = 1, 0, IF(TC.Signo = '-', -1, 1)) * IFNULL(I.G10, 0) AS `GRAVADO10%`,
         IF(X.Anulado = 1, 0, IF(TC.Signo = '-', -1, 1)) * IFNULL(I.I5, 0) AS `IVA5%`,
         IF(X.Anulado = 1, 0, IF(TC.Signo = '-', -1, 1)) * IFNULL(I.I10, 0) AS `IVA10%`,
         IF(X.Anulado = 1, 0, IF(TC.Signo = '-', -1, 1)) * X.Total AS TOTAL
  FROM (SELECT IDEntidad, IDTransaccion, IDSucursal, IDTipoComprobante, Fecha, NroComprobante AS Comprobante, Timbrado, IDProveedor,
               Credito, Eliminado AS Anulado, Total
        FROM Compra
        UNION ALL
        SELECT IDEntidad, IDTransaccion, IDSucursal, IDTipoComprobante, Fecha, Comprobante, '', IDProveedor, Credito, Eliminado, Total
        FROM Gasto
        UNION ALL
        SELECT IDEntidad, IDTransaccion, IDSucursal, IDTipoComprobante, Fecha, NroComprobante, '', IDProveedor, 0, Anulado, Total
        FROM NotaCreditoProveedor WHERE Procesado = 1) X
  JOIN TipoComprobante TC ON TC.IDEntidad = X.IDEntidad AND TC.ID = X.IDTipoComprobante AND TC.LibroCompra = 1
  LEFT JOIN (SELECT L.IDTransaccion,
                    SUM(IF(M.FactorDiscriminado = 1, L.Total, 0)) AS Exento,
                    SUM(IF(ROUND((M.FactorDiscriminado - 1) * 100) = 5, L.TotalDiscriminado, 0)) AS G5,
                    SUM(IF(ROUND((M.FactorDiscriminado - 1) * 100) = 5, L.TotalImpuesto, 0)) AS I5,
                    SUM(IF(ROUND((M.FactorDiscriminado - 1) * 100) = 10, L.TotalDiscriminado, 0)) AS G10,
                    SUM(IF(ROUND((M.FactorDiscriminado - 1) * 100) = 10, L.TotalImpuesto, 0)) AS I10
             FROM (SELECT IDEntidad, IDTransaccion, IDImpuesto, Total, TotalImpuesto, TotalDiscriminado FROM DetalleCompra
                   UNION ALL
                   SELECT D.IDEntidad, D.IDTransaccion, D.IDImpuesto, D.Total, D.TotalImpuesto, D.TotalDiscriminado
                   FROM DetalleImpuesto D JOIN Gasto G ON G.IDTransaccion = D.IDTransaccion
                   UNION ALL
                   SELECT IDEntidad, IDTransaccion, IDImpuesto, Total, TotalImpuesto, TotalDiscriminado FROM DetalleNotaCreditoProveedor) L
             JOIN Impuesto M ON M.IDEntidad = L.IDEntidad AND M.ID = L.IDImpuesto
             GROUP BY L.IDTransaccion) I ON I.IDTransaccion = X.IDTransaccion
  LEFT JOIN Sucursal S ON S.IDEntidad = X.IDEntidad AND S.ID = X.IDSucursal
  LEFT JOIN Proveedor P ON P.IDEntidad = X.IDEntidad AND P.ID = X.IDProveedor;

-- The RG 90 files generated (frmGenerarArchivoRG90 proposes MAX(Numero) + 1).
CREATE TABLE RG90 (
  IDEntidad INT NOT NULL,
  Numero INT NOT NULL,
  `Año` INT NOT NULL,
  Mes INT NOT NULL,
  Compra BIT(1) NOT NULL DEFAULT 0,
  Venta BIT(1) NOT NULL DEFAULT 0,
  IRE BIT(1) NOT NULL DEFAULT 0,
  Cantidad INT NOT NULL DEFAULT 0,
  Total DECIMAL(18,2) NOT NULL DEFAULT 0,
  Archivo VARCHAR(100) NOT NULL DEFAULT '',
  Observacion VARCHAR(200) NOT NULL DEFAULT '',
  Fecha DATETIME NOT NULL DEFAULT CURRENT_TIMESTAMP,
  IDUsuario INT NULL,
  PRIMARY KEY (IDEntidad, Numero)
);

-- The documents of the books in RG 90's record layout (one column per field, in the file's order):
-- record type (1 sales, 2 purchases), identification type of the customer / supplier (11 RUC, 12
-- identity card, 15 no name), its number without check digit, name, voucher type (109 invoice, 110
-- credit note), date, stamp, number, amounts taxed at 10% and 5% with tax, exempt, total, condition
-- (1 cash, 2 credit), foreign currency, imputes VAT, IRE (@IRE) and IRP, and the invoice a credit note
-- refers to. Annulled documents are left out; amounts in guaranies without decimals.
CREATE VIEW VRG90 AS
  SELECT IDEntidad, 'VENTA' AS Libro, FechaEmision AS Fecha, 1 AS TipoRegistro,
         IF(CI = 1, 12, IF(RUC REGEXP '^[0-9]+-[0-9]$', 11, 15)) AS TipoIdentificacion,
         IF(CI = 1 OR RUC REGEXP '^[0-9]+-[0-9]$', SUBSTRING_INDEX(RUC, '-', 1), 'X') AS Identificacion,
         IF(CI = 1 OR RUC REGEXP '^[0-9]+-[0-9]$', RazonSocial, 'SIN NOMBRE') AS RazonSocial, TipoDocumento,
         DATE_FORMAT(FechaEmision, '%d/%m/%Y') AS FechaEmision, Timbrado, Comprobante,
         CAST(ABS(`GRAVADO10%` + `IVA10%`) AS DECIMAL(18,0)) AS Gravado10, CAST(ABS(`GRAVADO5%` + `IVA5%`) AS DECIMAL(18,0)) AS Gravado5,
         CAST(ABS(Exento) AS DECIMAL(18,0)) AS Exento, CAST(ABS(TOTAL) AS DECIMAL(18,0)) AS Total, IF(Credito = 1, 2, 1) AS Condicion,
         ComprobanteAsociado, TimbradoAsociado
  FROM VLibroVenta WHERE Anulado = 0
  UNION ALL
  SELECT IDEntidad, 'COMPRA', Fecha, 2, IF(RUC REGEXP '^[0-9]+-[0-9]$', 11, 15),
         IF(RUC REGEXP '^[0-9]+-[0-9]$', SUBSTRING_INDEX(RUC, '-', 1), 'X'), RazonSocial, TipoDocumento, DATE_FORMAT(Fecha, '%d/%m/%Y'),
         Timbrado, Comprobante, CAST(ABS(`GRAVADO10%` + `IVA10%`) AS DECIMAL(18,0)), CAST(ABS(`GRAVADO5%` + `IVA5%`) AS DECIMAL(18,0)),
         CAST(ABS(Exento) AS DECIMAL(18,0)), CAST(ABS(TOTAL) AS DECIMAL(18,0)), IF(Credito = 1, 2, 1), '', ''
  FROM VLibroCompra WHERE Anulado = 0;

DELIMITER $$

-- ocxRG90Venta (LISTAR, called as a procedure: the file's rows of the month for @Venta / @Compra) and
-- frmGenerarArchivoRG90 (GENERAR: records file @Numero of the month and returns its name, Archivo,
-- and a summary, Observacion; the screen writes the listed rows into it).
CREATE PROCEDURE SpRG90(p_IDEntidad INT, p_Numero INT, p_Año INT, p_Mes INT, p_Compra TINYINT, p_Venta TINYINT, p_IRE TINYINT,
  p_Operacion VARCHAR(50), p_IDUsuario INT, p_IDTerminal INT)
BEGIN
  DECLARE v_Procesado BIT(1) DEFAULT 0;
  DECLARE v_Mensaje VARCHAR(200);
  DECLARE v_Libro VARCHAR(10) DEFAULT IF(IFNULL(p_Venta, 0) = 1 OR IFNULL(p_Compra, 0) = 0, 'VENTA', 'COMPRA');
  DECLARE v_Cantidad INT;
  DECLARE v_Total DECIMAL(18,2);
  DECLARE v_Archivo VARCHAR(100) DEFAULT '';
  DECLARE v_Observacion VARCHAR(200) DEFAULT '';
  IF UPPER(TRIM(IFNULL(p_Operacion, 'LISTAR'))) = 'LISTAR' THEN
    SELECT TipoRegistro, TipoIdentificacion, Identificacion, RazonSocial, TipoDocumento, FechaEmision, Timbrado, Comprobante,
           Gravado10, Gravado5, Exento, Total, Condicion, 'N' AS MonedaExtranjera, 'S' AS ImputaIVA,
           IF(IFNULL(p_IRE, 0) = 1, 'S', 'N') AS ImputaIRE, 'N' AS ImputaIRP, ComprobanteAsociado, TimbradoAsociado
    FROM VRG90
    WHERE IDEntidad = p_IDEntidad AND Libro = v_Libro AND YEAR(Fecha) = p_Año AND MONTH(Fecha) = p_Mes
    ORDER BY Fecha, Comprobante;
  ELSEIF UPPER(TRIM(p_Operacion)) = 'GENERAR' THEN
    SET v_Cantidad = (SELECT COUNT(*) FROM VRG90 WHERE IDEntidad = p_IDEntidad AND Libro = v_Libro AND YEAR(Fecha) = p_Año
                      AND MONTH(Fecha) = p_Mes),
        v_Total = (SELECT IFNULL(SUM(Total), 0) FROM VRG90 WHERE IDEntidad = p_IDEntidad AND Libro = v_Libro AND YEAR(Fecha) = p_Año
                   AND MONTH(Fecha) = p_Mes);
    IF IFNULL(p_Numero, 0) <= 0 OR IFNULL(p_Mes, 0) NOT BETWEEN 1 AND 12 OR IFNULL(p_Año, 0) < 2000 THEN
      SET v_Mensaje = 'Indique el numero, el año y el mes!';
    ELSEIF EXISTS (SELECT 1 FROM RG90 WHERE IDEntidad = p_IDEntidad AND Numero = p_Numero) THEN
      SET v_Mensaje = 'El numero de archivo ya fue generado!';
    ELSEIF v_Cantidad = 0 THEN
      SET v_Mensaje = 'No hay comprobantes en el periodo seleccionado!';
    ELSE
      SET v_Archivo = CONCAT(SUBSTRING_INDEX((SELECT RUC FROM Entidad WHERE IDEntidad = p_IDEntidad), '-', 1), '_REG_',
                             LPAD(p_Mes, 2, '0'), p_Año, '_', LEFT(v_Libro, 1), LPAD(p_Numero, 4, '0'), '.txt'),
          v_Observacion = CONCAT(v_Cantidad, ' comprobantes de ', LOWER(v_Libro), ', total ', FORMAT(v_Total, 0, 'es_PY'));
      INSERT INTO RG90 (IDEntidad, Numero, `Año`, Mes, Compra, Venta, IRE, Cantidad, Total, Archivo, Observacion, IDUsuario)
      VALUES (p_IDEntidad, p_Numero, p_Año, p_Mes, v_Libro = 'COMPRA', v_Libro = 'VENTA', IFNULL(p_IRE, 0), v_Cantidad, v_Total,
              v_Archivo, v_Observacion, p_IDUsuario);
      SET v_Procesado = 1, v_Mensaje = 'Archivo generado';
    END IF;
    SELECT v_Procesado AS Procesado, v_Mensaje AS Mensaje, v_Observacion AS Observacion, v_Archivo AS Archivo;
  ELSE
    SELECT v_Procesado AS Procesado, 'Operacion no valida!' AS Mensaje, '' AS Observacion, '' AS Archivo;
  END IF;
END $$

DELIMITER ;
