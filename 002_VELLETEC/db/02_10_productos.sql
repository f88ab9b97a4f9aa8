-- Products, classifications, barcodes, prices (per price list, wholesale, special),
-- supplies, images, barcode label layouts (conventions in 01_00_convenciones.sql).
-- Prices live in ProductoListaPrecio per list ID; ListaPrecio itself (ID, Descripcion) belongs to
-- 03_10_listaprecio.sql and loads later, so VProductoListaPrecio reads the list's name through FListaPrecioDescripcion.
-- The price the product screen edits (Precio1, @Precio of SpProducto) is that of list 1.
-- Stock (ExistenciaDeposito) and its movements are in 02_20_existencia.sql.

CREATE TABLE TipoProducto (
  IDEntidad INT NOT NULL,
  ID INT NOT NULL,
  Descripcion VARCHAR(100) NOT NULL DEFAULT '',
  Estado BIT(1) NOT NULL DEFAULT 1,
  PRIMARY KEY (IDEntidad, ID)
);

CREATE TABLE Linea (
  IDEntidad INT NOT NULL,
  ID INT NOT NULL,
  Descripcion VARCHAR(100) NOT NULL DEFAULT '',
  Estado BIT(1) NOT NULL DEFAULT 1,
  PRIMARY KEY (IDEntidad, ID)
);

CREATE TABLE SubLinea (
  IDEntidad INT NOT NULL,
  ID INT NOT NULL,
  Descripcion VARCHAR(100) NOT NULL DEFAULT '',
  Estado BIT(1) NOT NULL DEFAULT 1,
  PRIMARY KEY (IDEntidad, ID)
);

CREATE TABLE Producto (
  IDEntidad INT NOT NULL,
  ID INT NOT NULL,
  Referencia VARCHAR(50) NOT NULL DEFAULT '',
  CodigoBarra VARCHAR(50) NOT NULL DEFAULT '',
  Descripcion VARCHAR(200) NOT NULL DEFAULT '',
  DescripcionTPV VARCHAR(100) NOT NULL DEFAULT '',
  IDTipoProducto INT NULL,
  IDLinea INT NULL,
  IDSubLinea INT NULL,
  IDImpuesto INT NOT NULL DEFAULT 1,
  ControlarExistencia BIT(1) NOT NULL DEFAULT 1,
  IncluirFavorito BIT(1) NOT NULL DEFAULT 0,
  Estado BIT(1) NOT NULL DEFAULT 1,
  Color INT NOT NULL DEFAULT -1,                    -- ARGB of the sale-screen tile
  CostoPromedio DECIMAL(18,2) NOT NULL DEFAULT 0,   -- without tax
  UltimoCosto DECIMAL(18,2) NOT NULL DEFAULT 0,     -- without tax, last purchase
  Kilo BIT(1) NOT NULL DEFAULT 0,
  Insumo BIT(1) NOT NULL DEFAULT 0,
  ExigirPersonal BIT(1) NOT NULL DEFAULT 0,
  ExigirObservacion BIT(1) NOT NULL DEFAULT 0,
  ExigirMascota BIT(1) NOT NULL DEFAULT 0,
  MandarCocina BIT(1) NOT NULL DEFAULT 0,
  MandarBar BIT(1) NOT NULL DEFAULT 0,
  HabilitarVentaPorMitad BIT(1) NOT NULL DEFAULT 0,
  Guarnicion BIT(1) NOT NULL DEFAULT 0,
  FacturacionVarios BIT(1) NOT NULL DEFAULT 0,      -- the generic item printed on "varios" invoices
  IDComplemento INT NULL,
  StockInicial DECIMAL(18,3) NOT NULL DEFAULT 0,
  FechaAlta DATETIME NOT NULL DEFAULT CURRENT_TIMESTAMP,
  PRIMARY KEY (IDEntidad, ID),
  KEY (IDEntidad, CodigoBarra),
  KEY (IDEntidad, Referencia)
);

-- Extra barcodes of a product; Cantidad = units one scan of this code sells (frmProductoCodigoBarra).
CREATE TABLE ProductoCodigoBarra (
  IDEntidad INT NOT NULL,
  IDProducto INT NOT NULL,
  CodigoBarra VARCHAR(50) NOT NULL,
  Cantidad DECIMAL(18,3) NOT NULL DEFAULT 1,
  PRIMARY KEY (IDEntidad, CodigoBarra),
  KEY (IDEntidad, IDProducto)
);

CREATE TABLE ProductoListaPrecio (
  IDEntidad INT NOT NULL,
  IDProducto INT NOT NULL,
  IDListaPrecio INT NOT NULL,
  Precio DECIMAL(18,2) NOT NULL DEFAULT 0,
  PrecioMinimo DECIMAL(18,2) NOT NULL DEFAULT 0,
  FechaModificacion DATETIME NOT NULL DEFAULT CURRENT_TIMESTAMP,
  IDUsuario INT NULL,
  PRIMARY KEY (IDEntidad, IDProducto, IDListaPrecio)
);

-- Discount exceptions per product, customer and list (CSistema reads them through CData; no screen writes them).
CREATE TABLE ProductoListaPrecioExcepciones (
  IDEntidad INT NOT NULL,
  IDProducto INT NOT NULL,
  IDCliente INT NOT NULL,
  IDListaPrecio INT NOT NULL,
  IDTipoDescuento INT NOT NULL DEFAULT 1,
  Porcentaje DECIMAL(18,4) NOT NULL DEFAULT 0,
  PRIMARY KEY (IDEntidad, IDProducto, IDCliente, IDListaPrecio, IDTipoDescuento)
);

-- One wholesale price a product: from Cantidad units on, PrecioUnitario instead of PrecioLista.
CREATE TABLE ProductoPrecioMayorista (
  IDEntidad INT NOT NULL,
  IDProducto INT NOT NULL,
  Cantidad DECIMAL(18,3) NOT NULL DEFAULT 0,
  PrecioUnitario DECIMAL(18,2) NOT NULL DEFAULT 0,
  PrecioLista DECIMAL(18,2) NOT NULL DEFAULT 0,
  Activado BIT(1) NOT NULL DEFAULT 1,
  PRIMARY KEY (IDEntidad, IDProducto)
);

-- Special quantity packs offered on the sale screen (frmSeleccionarPrecioEspecial via 04_20_productos.sql's
-- SpViewProductoPrecioEspecial); a product with rows here has PrecioEspecial = True.
CREATE TABLE ProductoPrecioEspecial (
  IDEntidad INT NOT NULL,
  IDProducto INT NOT NULL,
  ID INT NOT NULL,
  Descripcion VARCHAR(100) NOT NULL DEFAULT '',
  Cantidad DECIMAL(18,3) NOT NULL DEFAULT 1,
  PrecioUnitario DECIMAL(18,2) NOT NULL DEFAULT 0,
  PRIMARY KEY (IDEntidad, IDProducto, ID)
);

-- Supplies a product consumes (frmProductoInsumo).
CREATE TABLE ProductoInsumo (
  IDEntidad INT NOT NULL,
  IDProducto INT NOT NULL,
  IDProductoInsumo INT NOT NULL,
  Cantidad DECIMAL(18,3) NOT NULL DEFAULT 0,
  PRIMARY KEY (IDEntidad, IDProducto, IDProductoInsumo)
);

CREATE TABLE ProductoImagen (
  IDEntidad INT NOT NULL,
  IDProducto INT NOT NULL,
  Imagen LONGBLOB NULL,
  PRIMARY KEY (IDEntidad, IDProducto)
);

-- Label printer layouts (EPL/ZPL templates) for CCodigoBarra.
CREATE TABLE CodigoBarra (
  IDEntidad INT NOT NULL,
  IDCodigoBarra INT NOT NULL,
  Descripcion VARCHAR(100) NOT NULL DEFAULT '',
  Impresora VARCHAR(200) NOT NULL DEFAULT '',
  Etiqueta1 TEXT NULL,
  Etiqueta2 TEXT NULL,
  Etiqueta3 TEXT NULL,
  Etiqueta4 TEXT NULL,
  CantidadLetras INT NOT NULL DEFAULT 0,
  CantidadColumnas INT NOT NULL DEFAULT 1,
  Activo BIT(1) NOT NULL DEFAULT 1,
  PRIMARY KEY (IDEntidad, IDCodigoBarra)
);

CREATE VIEW VTipoProducto AS SELECT IDEntidad, ID, Descripcion, Estado FROM TipoProducto;
CREATE VIEW VLinea AS SELECT IDEntidad, ID, Descripcion, Estado FROM Linea;
CREATE VIEW VSubLinea AS SELECT IDEntidad, ID, Descripcion, Estado FROM SubLinea;

CREATE VIEW VProducto AS
  SELECT P.IDEntidad, P.ID, P.Referencia, P.CodigoBarra, P.Descripcion, P.DescripcionTPV,
         CONCAT(P.Descripcion, ' - ', P.Referencia) AS ProductoReferencia,
         P.IDTipoProducto, IFNULL(T.Descripcion, '') AS TipoProducto,
         P.IDLinea, IFNULL(L.Descripcion, '') AS Linea,
         P.IDSubLinea, IFNULL(S.Descripcion, '') AS SubLinea,
         P.IDImpuesto, IFNULL(I.Descripcion, '') AS Impuesto,
         IFNULL(I.FactorDiscriminado, 1) AS FactorDiscriminado, IFNULL(I.FactorImpuesto, 1) AS FactorImpuesto,
         P.ControlarExistencia, P.IncluirFavorito, P.Estado, P.Color, P.CostoPromedio, P.UltimoCosto,
         P.Kilo, P.Insumo, P.ExigirPersonal, P.ExigirObservacion, P.ExigirMascota, P.MandarCocina,
         P.MandarBar, P.HabilitarVentaPorMitad, P.Guarnicion, P.FacturacionVarios, P.IDComplemento,
         IFNULL((SELECT PLP.Precio FROM ProductoListaPrecio PLP WHERE PLP.IDEntidad = P.IDEntidad
                 AND PLP.IDProducto = P.ID AND PLP.IDListaPrecio = 1), 0) AS Precio
  FROM Producto P
  LEFT JOIN TipoProducto T ON T.IDEntidad = P.IDEntidad AND T.ID = P.IDTipoProducto
  LEFT JOIN Linea L ON L.IDEntidad = P.IDEntidad AND L.ID = P.IDLinea
  LEFT JOIN SubLinea S ON S.IDEntidad = P.IDEntidad AND S.ID = P.IDSubLinea
  LEFT JOIN Impuesto I ON I.IDEntidad = P.IDEntidad AND I.ID = P.IDImpuesto;

-- What frmProducto loads: every editable field, Precio1/PrecioMinimo of list 1, and the flags
-- that colour its buttons.
CREATE VIEW VProductoInformacion AS
  SELECT P.IDEntidad, P.ID, P.Referencia, P.CodigoBarra, P.Descripcion, P.DescripcionTPV,
         IFNULL(P.IDTipoProducto, 0) AS IDTipoProducto, IFNULL(P.IDLinea, 0) AS IDLinea,
         IFNULL(P.IDSubLinea, 0) AS IDSubLinea, P.IDImpuesto, P.ControlarExistencia, P.IncluirFavorito,
         P.Estado, P.Color, P.CostoPromedio, P.UltimoCosto,
         ROUND(P.CostoPromedio * IFNULL(I.FactorDiscriminado, 1), 2) AS CostoIVAIncluido,
         P.Kilo, P.Insumo, P.ExigirPersonal, P.ExigirObservacion, P.ExigirMascota, P.MandarCocina,
         P.MandarBar, P.HabilitarVentaPorMitad, P.Guarnicion, P.IDComplemento, P.StockInicial,
         IFNULL(PLP.Precio, 0) AS Precio1, IFNULL(PLP.PrecioMinimo, 0) AS PrecioMinimo,
         FBit(EXISTS (SELECT 1 FROM ProductoImagen X WHERE X.IDEntidad = P.IDEntidad AND X.IDProducto = P.ID
                      AND X.Imagen IS NOT NULL)) AS Imagen,
         FBit(EXISTS (SELECT 1 FROM ProductoPrecioEspecial X WHERE X.IDEntidad = P.IDEntidad AND X.IDProducto = P.ID)) AS PrecioEspecial,
         FBit(EXISTS (SELECT 1 FROM ProductoPrecioMayorista X WHERE X.IDEntidad = P.IDEntidad AND X.IDProducto = P.ID
                      AND X.Activado = 1)) AS PrecioMayorista,
         (SELECT COUNT(*) FROM ProductoCodigoBarra X WHERE X.IDEntidad = P.IDEntidad AND X.IDProducto = P.ID) AS CantidadCodigoBarra
  FROM Producto P
  LEFT JOIN Impuesto I ON I.IDEntidad = P.IDEntidad AND I.ID = P.IDImpuesto
  LEFT JOIN ProductoListaPrecio PLP ON PLP.IDEntidad = P.IDEntidad AND PLP.IDProducto = P.ID AND PLP.IDListaPrecio = 1;

CREATE VIEW VProductoCodigoBarra AS
  SELECT X.IDEntidad, X.IDProducto, X.CodigoBarra, X.Cantidad, P.Descripcion AS Producto
  FROM ProductoCodigoBarra X JOIN Producto P ON P.IDEntidad = X.IDEntidad AND P.ID = X.IDProducto;

CREATE VIEW VProductoListaPrecioExcepciones AS
  SELECT IDEntidad, IDProducto, IDCliente, IDListaPrecio, IDTipoDescuento, Porcentaje FROM ProductoListaPrecioExcepciones;

CREATE VIEW VProductoPrecioMayorista AS
  SELECT M.IDEntidad, M.IDProducto, P.Descripcion AS Producto, M.Cantidad, M.PrecioUnitario, M.PrecioLista, M.Activado
  FROM ProductoPrecioMayorista M JOIN Producto P ON P.IDEntidad = M.IDEntidad AND P.ID = M.IDProducto;

CREATE VIEW VProductoInsumo AS
  SELECT X.IDEntidad, X.IDProducto, X.IDProductoInsumo, P.Referencia, P.CodigoBarra, P.Descripcion AS Producto,
         X.Cantidad, P.CostoPromedio AS Costo, ROUND(X.Cantidad * P.CostoPromedio, 2) AS Total
  FROM ProductoInsumo X JOIN Producto P ON P.IDEntidad = X.IDEntidad AND P.ID = X.IDProductoInsumo;

CREATE VIEW VCodigoBarra AS
  SELECT IDEntidad, IDCodigoBarra, Descripcion, Impresora, Etiqueta1, Etiqueta2, Etiqueta3, Etiqueta4,
         CantidadLetras, CantidadColumnas, Activo
  FROM CodigoBarra;

-- The import file's layout: frmImportarProducto drops the first column (the ID) when it writes a
-- sample file, adds Precio, PrecioMinimo, Existencia, and fills Mensaje / Procesado while importing.
CREATE VIEW VImportarProducto AS
  SELECT P.ID AS IDProducto, P.Referencia, P.CodigoBarra, P.Descripcion,
         IFNULL(T.Descripcion, '') AS Clasificacion1, IFNULL(L.Descripcion, '') AS Clasificacion2,
         IFNULL(S.Descripcion, '') AS Clasificacion3, IFNULL(I.Referencia, '') AS Impuesto,
         IF(P.IncluirFavorito = 1, 'SI', 'NO') AS Favorito, P.CostoPromedio AS Costo,
         P.IDEntidad
  FROM Producto P
  LEFT JOIN TipoProducto T ON T.IDEntidad = P.IDEntidad AND T.ID = P.IDTipoProducto
  LEFT JOIN Linea L ON L.IDEntidad = P.IDEntidad AND L.ID = P.IDLinea
  LEFT JOIN SubLinea S ON S.IDEntidad = P.IDEntidad AND S.ID = P.IDSubLinea
  LEFT JOIN Impuesto I ON I.IDEntidad = P.IDEntidad AND I.ID = P.IDImpuesto;

DELIMITER $$

-- EAN-13 check digit of a 12-digit text.
CREATE FUNCTION FDigitoEAN13(p_Codigo VARCHAR(12)) RETURNS CHAR(1) DETERMINISTIC
BEGIN
  DECLARE i INT DEFAULT 1;
  DECLARE s INT DEFAULT 0;
  WHILE i <= 12 DO
    SET s = s + CAST(SUBSTRING(p_Codigo, i, 1) AS UNSIGNED) * IF(i % 2 = 0, 3, 1);
    SET i = i + 1;
  END WHILE;
  RETURN CHAR(48 + (10 - s % 10) % 10);
END $$

-- frmProducto GENERAR: a new internal EAN-13 ('200' + 9 digits + check digit) no product uses yet.
CREATE FUNCTION FGenerarCodigoBarra(p_IDEntidad INT) RETURNS VARCHAR(13) NOT DETERMINISTIC READS SQL DATA
BEGIN
  DECLARE n INT;
  DECLARE c VARCHAR(13);
  SELECT COUNT(*) + 1 INTO n FROM Producto WHERE IDEntidad = p_IDEntidad AND CodigoBarra LIKE '200%';
  LOOP
    SET c = CONCAT('200', LPAD(n, 9, '0'));
    SET c = CONCAT(c, FDigitoEAN13(c));
    IF NOT EXISTS (SELECT 1 FROM Producto WHERE IDEntidad = p_IDEntidad AND CodigoBarra = c)
       AND NOT EXISTS (SELECT 1 FROM ProductoCodigoBarra WHERE IDEntidad = p_IDEntidad AND CodigoBarra = c) THEN
      RETURN c;
    END IF;
    SET n = n + 1;
  END LOOP;
END $$

-- Purchase screens (* key): the last purchase cost with tax, as costs are typed there.
CREATE FUNCTION FObtenerCostoProducto(p_IDEntidad INT, p_IDProducto INT) RETURNS DECIMAL(18,2) NOT DETERMINISTIC READS SQL DATA
  RETURN IFNULL((SELECT ROUND(IF(P.UltimoCosto > 0, P.UltimoCosto, P.CostoPromedio) * IFNULL(I.FactorDiscriminado, 1), 2)
                 FROM Producto P LEFT JOIN Impuesto I ON I.IDEntidad = P.IDEntidad AND I.ID = P.IDImpuesto
                 WHERE P.IDEntidad = p_IDEntidad AND P.ID = p_IDProducto), 0) $$

-- Barcode already taken by another product (main or extra code)?
CREATE FUNCTION FCodigoBarraUsado(p_IDEntidad INT, p_CodigoBarra VARCHAR(50), p_IDProducto INT) RETURNS INT NOT DETERMINISTIC READS SQL DATA
  RETURN EXISTS (SELECT 1 FROM Producto WHERE IDEntidad = p_IDEntidad AND CodigoBarra = p_CodigoBarra AND ID <> p_IDProducto)
      OR EXISTS (SELECT 1 FROM ProductoCodigoBarra WHERE IDEntidad = p_IDEntidad AND CodigoBarra = p_CodigoBarra AND IDProducto <> p_IDProducto) $$

-- Set a product's price (and minimum) in a list; the row is created when missing.
CREATE PROCEDURE SpProductoPrecioGuardar(p_IDEntidad INT, p_IDProducto INT, p_IDListaPrecio INT,
  p_Precio DECIMAL(18,2), p_PrecioMinimo DECIMAL(18,2), p_IDUsuario INT)
  INSERT INTO ProductoListaPrecio (IDEntidad, IDProducto, IDListaPrecio, Precio, PrecioMinimo, IDUsuario)
  VALUES (p_IDEntidad, p_IDProducto, p_IDListaPrecio, IFNULL(p_Precio, 0), IFNULL(p_PrecioMinimo, 0), p_IDUsuario)
  ON DUPLICATE KEY UPDATE Precio = IFNULL(p_Precio, Precio), PrecioMinimo = IFNULL(p_PrecioMinimo, PrecioMinimo),
    FechaModificacion = NOW(), IDUsuario = p_IDUsuario $$

-- frmProducto (INS, UPD) and frmProductoSeleccionar (DEL), by RPC.
CREATE PROCEDURE SpProducto(p_IDEntidad INT, p_ID INT, p_Referencia VARCHAR(50), p_CodigoBarra VARCHAR(50),
  p_Descripcion VARCHAR(200), p_DescripcionTPV VARCHAR(100), p_IDTipoProducto INT, p_IDLinea INT, p_IDSubLinea INT,
  p_IDImpuesto INT, p_ControlarExistencia TINYINT, p_IncluirFavorito TINYINT, p_Estado TINYINT, p_Color INT,
  p_Precio DECIMAL(18,2), p_PrecioMinimo DECIMAL(18,2), p_Costo DECIMAL(18,2), p_Kilo TINYINT, p_Insumo TINYINT,
  p_ExigirPersonal TINYINT, p_ExigirObservacion TINYINT, p_ExigirMascota TINYINT, p_MandarCocina TINYINT,
  p_MandarBar TINYINT, p_HabilitarVentaPorMitad TINYINT, p_Guarnicion TINYINT, p_StockInicial DECIMAL(18,3),
  p_IDComplemento INT, p_Operacion VARCHAR(50), INOUT p_Mensaje VARCHAR(200), INOUT p_Procesado VARCHAR(5),
  p_IDUsuario INT, p_IDTerminal INT)
proc: BEGIN
  DECLARE v_Op VARCHAR(50) DEFAULT UPPER(TRIM(IFNULL(p_Operacion, '')));
  DECLARE v_Codigo VARCHAR(50) DEFAULT NULLIF(TRIM(p_CodigoBarra), '');
  DECLARE v_Referencia VARCHAR(50) DEFAULT NULLIF(TRIM(p_Referencia), '');
  DECLARE v_Descripcion VARCHAR(200) DEFAULT NULLIF(TRIM(p_Descripcion), '');
  DECLARE v_Existe INT DEFAULT 0;
  DECLARE v_Stock DECIMAL(18,3) DEFAULT 0;
  DECLARE v_IDDeposito INT;
  SET p_Procesado = 'False';
  SET v_Existe = (SELECT COUNT(*) FROM Producto WHERE IDEntidad = p_IDEntidad AND ID = p_ID);

  IF v_Op = 'DEL' THEN
    IF v_Existe = 0 THEN SET p_Mensaje = 'El producto no existe!'; LEAVE proc; END IF;
    IF EXISTS (SELECT 1 FROM MovimientoExistencia WHERE IDEntidad = p_IDEntidad AND IDProducto = p_ID AND Operacion <> 'STOCK INICIAL')
       OR EXISTS (SELECT 1 FROM DetalleCompra WHERE IDEntidad = p_IDEntidad AND IDProducto = p_ID)
       OR EXISTS (SELECT 1 FROM DetalleMovimiento WHERE IDEntidad = p_IDEntidad AND IDProducto = p_ID)
       OR EXISTS (SELECT 1 FROM DetalleInventario WHERE IDEntidad = p_IDEntidad AND IDProducto = p_ID)
       OR EXISTS (SELECT 1 FROM DetalleNotaCreditoProveedor WHERE IDEntidad = p_IDEntidad AND IDProducto = p_ID) THEN
      SET p_Mensaje = 'El producto tiene movimientos, no se puede eliminar! Desactivelo.'; LEAVE proc;
    END IF;
    SET p_Mensaje = 'Registro eliminado', p_Procesado = 'True';
    DELETE FROM ExistenciaDeposito WHERE IDEntidad = p_IDEntidad AND IDProducto = p_ID;
    DELETE FROM MovimientoExistencia WHERE IDEntidad = p_IDEntidad AND IDProducto = p_ID;
    DELETE FROM ProductoListaPrecio WHERE IDEntidad = p_IDEntidad AND IDProducto = p_ID;
    DELETE FROM ProductoCodigoBarra WHERE IDEntidad = p_IDEntidad AND IDProducto = p_ID;
    DELETE FROM ProductoPrecioMayorista WHERE IDEntidad = p_IDEntidad AND IDProducto = p_ID;
    DELETE FROM ProductoPrecioEspecial WHERE IDEntidad = p_IDEntidad AND IDProducto = p_ID;
    DELETE FROM ProductoInsumo WHERE IDEntidad = p_IDEntidad AND (IDProducto = p_ID OR IDProductoInsumo = p_ID);
    DELETE FROM ProductoImagen WHERE IDEntidad = p_IDEntidad AND IDProducto = p_ID;
    DELETE FROM Producto WHERE IDEntidad = p_IDEntidad AND ID = p_ID;
    LEAVE proc;
  END IF;

  IF v_Op NOT IN ('INS', 'UPD') THEN SET p_Mensaje = 'Operacion no valida!'; LEAVE proc; END IF;
  IF p_ID IS NULL THEN SET p_Mensaje = 'Codigo de producto no valido!'; LEAVE proc; END IF;
  IF v_Op = 'INS' AND v_Existe > 0 THEN SET p_Mensaje = 'El codigo de producto ya existe!'; LEAVE proc; END IF;
  IF v_Op = 'UPD' AND v_Existe = 0 THEN SET p_Mensaje = 'El producto no existe!'; LEAVE proc; END IF;
  IF v_Referencia IS NULL THEN SET p_Mensaje = 'Introduzca una referencia valida!'; LEAVE proc; END IF;
  IF v_Codigo IS NULL THEN SET p_Mensaje = 'Introduzca un Codigo de barra valido!'; LEAVE proc; END IF;
  IF v_Descripcion IS NULL THEN SET p_Mensaje = 'Introduzca una descripcion!'; LEAVE proc; END IF;
  IF p_IDImpuesto IS NULL THEN SET p_Mensaje = 'Seleccione un impuesto!'; LEAVE proc; END IF;
  IF FCodigoBarraUsado(p_IDEntidad, v_Codigo, p_ID) THEN
    SET p_Mensaje = 'El codigo de barra ya esta asignado a otro producto!'; LEAVE proc;
  END IF;
  IF EXISTS (SELECT 1 FROM Producto WHERE IDEntidad = p_IDEntidad AND Referencia = v_Referencia AND ID <> p_ID) THEN
    SET p_Mensaje = 'La referencia ya esta asignada a otro producto!'; LEAVE proc;
  END IF;

  IF v_Op = 'INS' THEN
    INSERT INTO Producto (IDEntidad, ID, Referencia, CodigoBarra, Descripcion) VALUES (p_IDEntidad, p_ID, v_Referencia, v_Codigo, v_Descripcion);
  ELSE
    SET v_Stock = (SELECT StockInicial FROM Producto WHERE IDEntidad = p_IDEntidad AND ID = p_ID);
  END IF;
  UPDATE Producto SET Referencia = v_Referencia, CodigoBarra = v_Codigo, Descripcion = v_Descripcion,
    DescripcionTPV = IFNULL(NULLIF(TRIM(p_DescripcionTPV), ''), LEFT(v_Descripcion, 100)),
    IDTipoProducto = NULLIF(p_IDTipoProducto, 0), IDLinea = NULLIF(p_IDLinea, 0), IDSubLinea = NULLIF(p_IDSubLinea, 0),
    IDImpuesto = p_IDImpuesto, ControlarExistencia = IFNULL(p_ControlarExistencia, ControlarExistencia),
    IncluirFavorito = IFNULL(p_IncluirFavorito, IncluirFavorito), Estado = IFNULL(p_Estado, Estado),
    Color = IFNULL(p_Color, Color), CostoPromedio = IFNULL(p_Costo, CostoPromedio), Kilo = IFNULL(p_Kilo, Kilo),
    Insumo = IFNULL(p_Insumo, Insumo), ExigirPersonal = IFNULL(p_ExigirPersonal, ExigirPersonal),
    ExigirObservacion = IFNULL(p_ExigirObservacion, ExigirObservacion), ExigirMascota = IFNULL(p_ExigirMascota, ExigirMascota),
    MandarCocina = IFNULL(p_MandarCocina, MandarCocina), MandarBar = IFNULL(p_MandarBar, MandarBar),
    HabilitarVentaPorMitad = IFNULL(p_HabilitarVentaPorMitad, HabilitarVentaPorMitad),
    Guarnicion = IFNULL(p_Guarnicion, Guarnicion), IDComplemento = NULLIF(p_IDComplemento, 0)
  WHERE IDEntidad = p_IDEntidad AND ID = p_ID;
  CALL SpProductoPrecioGuardar(p_IDEntidad, p_ID, 1, p_Precio, p_PrecioMinimo, p_IDUsuario);
  SET p_Mensaje = 'Registro guardado', p_Procesado = 'True';

  -- Opening stock, into the terminal's depot, while the product has no other movement.
  IF IFNULL(p_StockInicial, v_Stock) <> v_Stock
     AND NOT EXISTS (SELECT 1 FROM MovimientoExistencia WHERE IDEntidad = p_IDEntidad AND IDProducto = p_ID
                     AND Operacion <> 'STOCK INICIAL') THEN
    SET v_IDDeposito = IFNULL((SELECT IDDeposito FROM Terminal WHERE IDEntidad = p_IDEntidad AND ID = p_IDTerminal),
                              (SELECT MIN(ID) FROM Deposito WHERE IDEntidad = p_IDEntidad));
    CALL SpExistenciaMover(p_IDEntidad, NULL, v_IDDeposito, p_ID, p_StockInicial - v_Stock, 'STOCK INICIAL', '', NULL, NULL, NOW());
    UPDATE Producto SET StockInicial = p_StockInicial WHERE IDEntidad = p_IDEntidad AND ID = p_ID;
  END IF;
END $$

-- frmProducto.ProcesarImagen (RPC): store or replace the image.
CREATE PROCEDURE SpProductoImagen(p_IDEntidad INT, p_IDProducto INT, p_Imagen LONGBLOB,
  INOUT p_Mensaje VARCHAR(200), INOUT p_Procesado VARCHAR(5))
proc: BEGIN
  IF NOT EXISTS (SELECT 1 FROM Producto WHERE IDEntidad = p_IDEntidad AND ID = p_IDProducto) THEN
    SET p_Mensaje = 'El producto no existe!', p_Procesado = 'False'; LEAVE proc;
  END IF;
  SET p_Mensaje = 'Registro guardado', p_Procesado = 'True';
  REPLACE INTO ProductoImagen (IDEntidad, IDProducto, Imagen) VALUES (p_IDEntidad, p_IDProducto, p_Imagen);
END $$

-- Find one product by barcode (main or extra code, or a scale label), else by reference, with
-- its price in the list (list 1 when none is given). Always one row: CantidadProducto 0 = not
-- found, >1 = ambiguous; Encontrado False with 'Producto inactivo!' for an inactive product.
CREATE PROCEDURE SpProductoBuscar(p_IDEntidad INT, p_CodigoBarra VARCHAR(50), p_Referencia VARCHAR(50),
  p_IDListaPrecio INT, p_IDCliente INT, p_PermitirInactivos TINYINT)
BEGIN
  DECLARE v_Codigo VARCHAR(50) DEFAULT NULLIF(TRIM(p_CodigoBarra), '');
  DECLARE v_Ref VARCHAR(50) DEFAULT NULLIF(TRIM(p_Referencia), '');
  DECLARE v_Lista INT DEFAULT IFNULL(NULLIF(p_IDListaPrecio, 0), 1);
  DECLARE v_ID INT;
  DECLARE v_Cantidad INT DEFAULT 0;
  DECLARE v_Auxiliar BIT(1) DEFAULT 0;
  DECLARE v_CantidadCodigo DECIMAL(18,3) DEFAULT 1;
  DECLARE v_Kilo BIT(1) DEFAULT 0;
  DECLARE v_CantidadKilo DECIMAL(18,3) DEFAULT 0;
  DECLARE v_Encontrado BIT(1) DEFAULT 0;
  DECLARE v_Mensaje VARCHAR(200) DEFAULT 'Producto no encontrado!';

  IF v_Codigo IS NOT NULL THEN
    SELECT COUNT(*), MIN(ID) INTO v_Cantidad, v_ID FROM Producto WHERE IDEntidad = p_IDEntidad AND CodigoBarra = v_Codigo;
    IF v_Cantidad = 0 THEN
      SELECT COUNT(*), MIN(IDProducto), MIN(Cantidad) INTO v_Cantidad, v_ID, v_CantidadCodigo
      FROM ProductoCodigoBarra WHERE IDEntidad = p_IDEntidad AND CodigoBarra = v_Codigo;
      SET v_Auxiliar = (v_Cantidad > 0);
    END IF;
    -- Scale label: 2 + 5-digit item + 5-digit weight in grams + check digit; the item's code is the first 7 digits.
    IF v_Cantidad = 0 AND LENGTH(v_Codigo) = 13 AND LEFT(v_Codigo, 1) = '2' THEN
      SELECT COUNT(*), MIN(ID) INTO v_Cantidad, v_ID FROM Producto
      WHERE IDEntidad = p_IDEntidad AND Kilo = 1 AND CodigoBarra = LEFT(v_Codigo, 7);
      IF v_Cantidad > 0 THEN SET v_Kilo = 1, v_CantidadKilo = CAST(SUBSTRING(v_Codigo, 8, 5) AS UNSIGNED) / 1000; END IF;
    END IF;
  END IF;
  IF v_Cantidad = 0 AND v_Ref IS NOT NULL THEN
    SELECT COUNT(*), MIN(ID) INTO v_Cantidad, v_ID FROM Producto WHERE IDEntidad = p_IDEntidad AND Referencia = v_Ref;
  END IF;

  IF v_Cantidad > 1 THEN
    SET v_Mensaje = 'Existe mas de un producto con el mismo codigo!';
  ELSEIF v_Cantidad = 1 THEN
    IF (SELECT Estado FROM Producto WHERE IDEntidad = p_IDEntidad AND ID = v_ID) = 0 AND IFNULL(p_PermitirInactivos, 0) = 0 THEN
      SET v_Mensaje = 'Producto inactivo!';
    ELSE
      SET v_Encontrado = 1, v_Mensaje = 'Producto encontrado';
    END IF;
  END IF;

  SELECT v_Encontrado AS Encontrado, v_Mensaje AS Mensaje, v_Cantidad AS CantidadProducto,
         IFNULL(P.ID, 0) AS ID, IFNULL(P.CodigoBarra, '') AS CodigoBarra, IFNULL(P.Referencia, '') AS Referencia,
         IFNULL(P.Descripcion, '') AS Descripcion, IFNULL(P.DescripcionTPV, '') AS DescripcionTPV,
         IFNULL(PLP.Precio, 0) AS Precio, IFNULL(PLP.PrecioMinimo, 0) AS PrecioMinimo,
         v_Kilo AS ProductoKilo, v_CantidadKilo AS CantidadKilo, IFNULL(P.Kilo, FBit(0)) AS Kilo,
         v_Auxiliar AS CodigoBarraAuxiliar, v_CantidadCodigo AS CantidadPorCodigoBarra,
         IFNULL(P.IDImpuesto, 1) AS IDImpuesto, IFNULL(I.FactorDiscriminado, 1) AS FactorDiscriminado,
         IFNULL(I.FactorImpuesto, 1) AS FactorImpuesto,
         IFNULL(P.ExigirMascota, FBit(0)) AS ExigirMascota, IFNULL(P.ExigirPersonal, FBit(0)) AS ExigirPersonal,
         IFNULL(P.ExigirObservacion, FBit(0)) AS ExigirObservacion, IFNULL(P.Guarnicion, FBit(0)) AS Guarnicion,
         IFNULL(P.HabilitarVentaPorMitad, FBit(0)) AS HabilitarVentaPorMitad,
         FBit(P.IDComplemento IS NOT NULL) AS Complemento, P.IDComplemento,
         FBit(EXISTS (SELECT 1 FROM ProductoPrecioEspecial X WHERE X.IDEntidad = p_IDEntidad AND X.IDProducto = v_ID)) AS PrecioEspecial,
         IFNULL(P.CostoPromedio, 0) AS Costo, IFNULL(P.UltimoCosto, 0) AS UltimoCosto,
         IFNULL(P.ControlarExistencia, FBit(0)) AS ControlarExistencia, v_Lista AS IDListaPrecio
  FROM (SELECT 1 AS Uno) D
  LEFT JOIN Producto P ON P.IDEntidad = p_IDEntidad AND P.ID = v_ID AND v_Cantidad = 1
  LEFT JOIN Impuesto I ON I.IDEntidad = P.IDEntidad AND I.ID = P.IDImpuesto
  LEFT JOIN ProductoListaPrecio PLP ON PLP.IDEntidad = P.IDEntidad AND PLP.IDProducto = P.ID AND PLP.IDListaPrecio = v_Lista;
END $$

-- Product lists of the sale screen (FAVORITOS, MAS VENDIDOS, TODOS, CONSULTA, CLASIFICACION1/2/3,
-- PORMITAD), the product list (ADMINISTRAR), the stock movement picker (MOVIMIENTOSTOCK) and the
-- supplier credit note pickers (NOTACREDITOPROVEEDOR: the lines of purchase @Comprobante,
-- NOTACREDITOPROVEEDORSERVICIO: products without stock control).
CREATE PROCEDURE SpProductoListar(p_IDEntidad INT, p_Tipo VARCHAR(50), p_IDProducto INT, p_IDDepositoEntrada INT,
  p_IDDepositoSalida INT, p_Busqueda VARCHAR(200), p_IDListaPrecio INT, p_IDDeposito INT, p_Comprobante VARCHAR(50),
  p_IDClasificacion1 INT, p_IDClasificacion2 INT, p_IDClasificacion3 INT, p_IDTransaccionCaja INT, p_MostrarInsumo TINYINT)
BEGIN
  DECLARE v_Tipo VARCHAR(50) DEFAULT UPPER(TRIM(IFNULL(p_Tipo, 'TODOS')));
  DECLARE v_Lista INT DEFAULT IFNULL(NULLIF(p_IDListaPrecio, 0), 1);
  DECLARE v_Busqueda VARCHAR(202) DEFAULT CONCAT('%', IFNULL(TRIM(p_Busqueda), ''), '%');

  IF v_Tipo = 'MOVIMIENTOSTOCK' THEN
    SELECT P.ID, P.Referencia, P.CodigoBarra, P.Descripcion, P.CostoPromedio AS Costo, P.Precio,
           IFNULL((SELECT Existencia FROM ExistenciaDeposito E WHERE E.IDEntidad = P.IDEntidad AND E.IDProducto = P.ID
                   AND E.IDDeposito = p_IDDepositoEntrada), 0.000) AS StockDepositoEntrada,
           IFNULL((SELECT Existencia FROM ExistenciaDeposito E WHERE E.IDEntidad = P.IDEntidad AND E.IDProducto = P.ID
                   AND E.IDDeposito = p_IDDepositoSalida), 0.000) AS StockDepositoSalida
    FROM VProducto P
    WHERE P.IDEntidad = p_IDEntidad AND P.Estado = 1
      AND (P.Descripcion LIKE v_Busqueda OR P.CodigoBarra LIKE v_Busqueda OR P.Referencia LIKE v_Busqueda)
    ORDER BY P.Descripcion;
  ELSEIF v_Tipo = 'NOTACREDITOPROVEEDOR' THEN
    SELECT D.IDProducto AS ID, D.Referencia, D.CodigoBarra, D.Descripcion, D.PrecioUnitario AS Costo, D.Cantidad
    FROM VDetalleCompra D
    WHERE D.IDEntidad = p_IDEntidad AND D.Comprobante = IFNULL(p_Comprobante, '') AND D.Eliminado = 0
      AND (D.Descripcion LIKE v_Busqueda OR D.CodigoBarra LIKE v_Busqueda OR D.Referencia LIKE v_Busqueda)
    ORDER BY D.Descripcion;
  ELSEIF v_Tipo = 'NOTACREDITOPROVEEDORSERVICIO' THEN
    SELECT P.ID, P.Referencia, P.CodigoBarra, P.Descripcion, P.CostoPromedio AS Costo
    FROM VProducto P
    WHERE P.IDEntidad = p_IDEntidad AND P.Estado = 1 AND P.ControlarExistencia = 0
      AND (P.Descripcion LIKE v_Busqueda OR P.CodigoBarra LIKE v_Busqueda OR P.Referencia LIKE v_Busqueda)
    ORDER BY P.Descripcion;
  ELSEIF v_Tipo = 'ADMINISTRAR' THEN
    SELECT P.ID, P.Referencia, P.CodigoBarra, P.Descripcion, P.TipoProducto AS `Clasificacion 1`,
           P.Linea AS `Clasificacion 2`, P.CostoPromedio AS Costo,
           ROUND(P.CostoPromedio * P.FactorDiscriminado, 2) AS `Costo IVA Inc`,
           IFNULL(PLP.Precio, 0) AS Precio,
           IFNULL((SELECT Existencia FROM ExistenciaDeposito E WHERE E.IDEntidad = P.IDEntidad AND E.IDProducto = P.ID
                   AND E.IDDeposito = p_IDDeposito), 0.000) AS Stock,
           P.Estado
    FROM VProducto P
    LEFT JOIN ProductoListaPrecio PLP ON PLP.IDEntidad = P.IDEntidad AND PLP.IDProducto = P.ID AND PLP.IDListaPrecio = v_Lista
    WHERE P.IDEntidad = p_IDEntidad
      AND (P.Descripcion LIKE v_Busqueda OR P.CodigoBarra LIKE v_Busqueda OR P.Referencia LIKE v_Busqueda)
    ORDER BY P.Descripcion;
  ELSE
    -- Sale screen lists: active products that are not plain supplies (unless @MostrarInsumo).
    SELECT P.ID, P.Referencia, P.CodigoBarra, P.Descripcion, P.DescripcionTPV,
           IFNULL(PLP.Precio, 0) AS Precio,
           IFNULL((SELECT Existencia FROM ExistenciaDeposito E WHERE E.IDEntidad = P.IDEntidad AND E.IDProducto = P.ID
                   AND E.IDDeposito = p_IDDeposito), 0.000) AS Stock,
           P.Kilo, P.ExigirPersonal, P.ExigirMascota, P.ExigirObservacion, P.Guarnicion, P.HabilitarVentaPorMitad,
           FBit(P.IDComplemento IS NOT NULL) AS Complemento, P.IDComplemento,
           FBit(EXISTS (SELECT 1 FROM ProductoPrecioEspecial X WHERE X.IDEntidad = P.IDEntidad AND X.IDProducto = P.ID)) AS PrecioEspecial,
           P.Color, P.IDImpuesto, P.FactorDiscriminado, P.IDTipoProducto, P.IDLinea, P.IDSubLinea, P.CostoPromedio AS Costo,
           P.TipoProducto, P.TipoProducto AS Clasificacion1, P.Linea AS Clasificacion2, P.SubLinea AS Clasificacion3
    FROM VProducto P
    LEFT JOIN ProductoListaPrecio PLP ON PLP.IDEntidad = P.IDEntidad AND PLP.IDProducto = P.ID AND PLP.IDListaPrecio = v_Lista
    WHERE P.IDEntidad = p_IDEntidad AND P.Estado = 1
      AND (P.Insumo = 0 OR IFNULL(p_MostrarInsumo, 1) = 1)
      AND (v_Tipo <> 'FAVORITOS' OR P.IncluirFavorito = 1)
      AND (v_Tipo NOT IN ('CLASIFICACION1', 'CLASIFICACION2', 'CLASIFICACION3') OR P.IDTipoProducto = p_IDClasificacion1)
      AND (v_Tipo NOT IN ('CLASIFICACION2', 'CLASIFICACION3') OR P.IDLinea = p_IDClasificacion2)
      AND (v_Tipo <> 'CLASIFICACION3' OR P.IDSubLinea = p_IDClasificacion3)
      AND (v_Tipo <> 'PORMITAD' OR (P.HabilitarVentaPorMitad = 1 AND P.ID <> IFNULL(p_IDProducto, 0)
           AND (P.IDTipoProducto <=> (SELECT IDTipoProducto FROM Producto WHERE IDEntidad = p_IDEntidad AND ID = p_IDProducto))))
      AND (v_Tipo <> 'CONSULTA' OR P.Descripcion LIKE v_Busqueda OR P.CodigoBarra LIKE v_Busqueda OR P.Referencia LIKE v_Busqueda)
      AND (v_Tipo <> 'MAS VENDIDOS' OR P.ID IN (SELECT IDProducto FROM (
             SELECT M.IDProducto FROM MovimientoExistencia M WHERE M.IDEntidad = p_IDEntidad AND M.Operacion = 'VENTA'
             GROUP BY M.IDProducto ORDER BY SUM(M.Salida - M.Entrada) DESC LIMIT 30) V))
    ORDER BY P.Descripcion;
  END IF;
END $$

-- frmClasificacionesProducto: assign the given classifications, or clear them all (@Asociar False).
CREATE PROCEDURE SpProductoClasificacion(p_IDEntidad INT, p_IDProducto INT, p_IDTipoProducto INT, p_IDLinea INT,
  p_IDSubLinea INT, p_Asociar TINYINT)
BEGIN
  IF IFNULL(p_Asociar, 1) = 0 THEN
    UPDATE Producto SET IDTipoProducto = NULL, IDLinea = NULL, IDSubLinea = NULL WHERE IDEntidad = p_IDEntidad AND ID = p_IDProducto;
  ELSE
    UPDATE Producto SET IDTipoProducto = IFNULL(NULLIF(p_IDTipoProducto, 0), IDTipoProducto),
      IDLinea = IFNULL(NULLIF(p_IDLinea, 0), IDLinea), IDSubLinea = IFNULL(NULLIF(p_IDSubLinea, 0), IDSubLinea)
    WHERE IDEntidad = p_IDEntidad AND ID = p_IDProducto;
  END IF;
END $$

-- frmProductoCodigoBarra: add (INS) or remove (DEL) an extra barcode.
CREATE PROCEDURE SpProductoCodigoBarra(p_IDEntidad INT, p_IDProducto INT, p_CodigoBarra VARCHAR(50),
  p_Cantidad DECIMAL(18,3), p_Operacion VARCHAR(50))
proc: BEGIN
  DECLARE v_Procesado BIT(1) DEFAULT 0;
  DECLARE v_Mensaje VARCHAR(200) DEFAULT '';
  DECLARE v_Codigo VARCHAR(50) DEFAULT NULLIF(TRIM(p_CodigoBarra), '');
  DECLARE v_Op VARCHAR(50) DEFAULT UPPER(TRIM(IFNULL(p_Operacion, '')));
  IF v_Codigo IS NULL THEN
    SET v_Mensaje = 'Introduzca un codigo de barra!';
  ELSEIF NOT EXISTS (SELECT 1 FROM Producto WHERE IDEntidad = p_IDEntidad AND ID = p_IDProducto) THEN
    SET v_Mensaje = 'El producto no existe!';
  ELSEIF v_Op = 'INS' THEN
    IF FCodigoBarraUsado(p_IDEntidad, v_Codigo, 0) THEN
      SET v_Mensaje = 'El codigo de barra ya esta asignado a un producto!';
    ELSEIF IFNULL(p_Cantidad, 0) <= 0 THEN
      SET v_Mensaje = 'La cantidad debe ser mayor a cero!';
    ELSE
      INSERT INTO ProductoCodigoBarra (IDEntidad, IDProducto, CodigoBarra, Cantidad) VALUES (p_IDEntidad, p_IDProducto, v_Codigo, p_Cantidad);
      SET v_Procesado = 1, v_Mensaje = 'Registro guardado';
    END IF;
  ELSEIF v_Op = 'DEL' THEN
    DELETE FROM ProductoCodigoBarra WHERE IDEntidad = p_IDEntidad AND IDProducto = p_IDProducto AND CodigoBarra = v_Codigo;
    SET v_Procesado = 1, v_Mensaje = 'Registro eliminado';
  ELSE
    SET v_Mensaje = 'Operacion no valida!';
  END IF;
  SELECT v_Procesado AS Procesado, v_Mensaje AS Mensaje;
END $$

-- frmProductoListaPrecio: the product's average cost (without tax).
CREATE PROCEDURE SpProductoCosto(p_IDEntidad INT, p_IDProducto INT, p_Costo DECIMAL(18,2))
BEGIN
  DECLARE v_Procesado BIT(1) DEFAULT EXISTS (SELECT 1 FROM Producto WHERE IDEntidad = p_IDEntidad AND ID = p_IDProducto);
  UPDATE Producto SET CostoPromedio = IFNULL(p_Costo, CostoPromedio) WHERE IDEntidad = p_IDEntidad AND ID = p_IDProducto;
  SELECT v_Procesado AS Procesado, IF(v_Procesado, 'Registro guardado', 'El producto no existe!') AS Mensaje;
END $$

-- frmEstablecerPrecio (sale screen, price 0): the price of list 1 and of every list where it is 0.
CREATE PROCEDURE SpProductoEstablecerPrecio(p_IDEntidad INT, p_IDSucursal INT, p_IDProducto INT, p_Precio DECIMAL(18,2))
BEGIN
  UPDATE ProductoListaPrecio SET Precio = p_Precio, FechaModificacion = NOW()
  WHERE IDEntidad = p_IDEntidad AND IDProducto = p_IDProducto AND Precio = 0 AND IFNULL(p_Precio, 0) > 0;
  IF IFNULL(p_Precio, 0) > 0 THEN CALL SpProductoPrecioGuardar(p_IDEntidad, p_IDProducto, 1, p_Precio, NULL, NULL); END IF;
END $$

-- frmProductoInsumo: add (INS, or change the quantity) or remove (DEL) a supply.
CREATE PROCEDURE SpProductoInsumo(p_IDEntidad INT, p_IDProducto INT, p_IDProductoInsumo INT, p_Cantidad DECIMAL(18,3),
  p_Operacion VARCHAR(50))
BEGIN
  DECLARE v_Procesado BIT(1) DEFAULT 0;
  DECLARE v_Mensaje VARCHAR(200) DEFAULT '';
  DECLARE v_Op VARCHAR(50) DEFAULT UPPER(TRIM(IFNULL(p_Operacion, '')));
  IF NOT EXISTS (SELECT 1 FROM Producto WHERE IDEntidad = p_IDEntidad AND ID = p_IDProducto)
     OR NOT EXISTS (SELECT 1 FROM Producto WHERE IDEntidad = p_IDEntidad AND ID = p_IDProductoInsumo) THEN
    SET v_Mensaje = 'Seleccione un producto y un insumo validos!';
  ELSEIF p_IDProducto = p_IDProductoInsumo THEN
    SET v_Mensaje = 'Un producto no puede ser insumo de si mismo!';
  ELSEIF v_Op = 'INS' THEN
    IF IFNULL(p_Cantidad, 0) <= 0 THEN
      SET v_Mensaje = 'La cantidad debe ser mayor a cero!';
    ELSE
      INSERT INTO ProductoInsumo (IDEntidad, IDProducto, IDProductoInsumo, Cantidad) VALUES (p_IDEntidad, p_IDProducto, p_IDProductoInsumo, p_Cantidad)
      ON DUPLICATE KEY UPDATE Cantidad = p_Cantidad;
      SET v_Procesado = 1, v_Mensaje = 'Registro guardado';
    END IF;
  ELSEIF v_Op = 'DEL' THEN
    DELETE FROM ProductoInsumo WHERE IDEntidad = p_IDEntidad AND IDProducto = p_IDProducto AND IDProductoInsumo = p_IDProductoInsumo;
    SET v_Procesado = 1, v_Mensaje = 'Registro eliminado';
  ELSE
    SET v_Mensaje = 'Operacion no valida!';
  END IF;
  SELECT v_Procesado AS Procesado, v_Mensaje AS Mensaje;
END $$

-- frmProductoListaPrecio (RPC): one product's price in one list, and its wholesale price when sent.
CREATE PROCEDURE SpProductoListaPrecio(p_IDEntidad INT, p_IDProducto INT, p_IDListaPrecio INT, p_Precio DECIMAL(18,2),
  p_IDUsuario INT, p_IDSucursal INT, p_IDDeposito INT, p_IDTerminal INT, p_PrecioMayorista DECIMAL(18,2),
  p_CantidadMayorista DECIMAL(18,3), INOUT p_Mensaje VARCHAR(200), INOUT p_Procesado VARCHAR(5))
proc: BEGIN
  SET p_Procesado = 'False';
  IF NOT EXISTS (SELECT 1 FROM Producto WHERE IDEntidad = p_IDEntidad AND ID = p_IDProducto) THEN
    SET p_Mensaje = 'El producto no existe!'; LEAVE proc;
  END IF;
  IF IFNULL(p_IDListaPrecio, 0) = 0 THEN SET p_Mensaje = 'Seleccione una lista de precio!'; LEAVE proc; END IF;
  IF IFNULL(p_Precio, 0) < 0 THEN SET p_Mensaje = 'El precio no puede ser negativo!'; LEAVE proc; END IF;
  SET p_Mensaje = 'Registro guardado', p_Procesado = 'True';
  IF IFNULL(p_PrecioMayorista, 0) > 0 THEN
    INSERT INTO ProductoPrecioMayorista (IDEntidad, IDProducto, Cantidad, PrecioUnitario, PrecioLista)
    VALUES (p_IDEntidad, p_IDProducto, IFNULL(p_CantidadMayorista, 0), p_PrecioMayorista, IFNULL(p_Precio, 0))
    ON DUPLICATE KEY UPDATE Cantidad = IFNULL(p_CantidadMayorista, Cantidad), PrecioUnitario = p_PrecioMayorista, Activado = 1;
  END IF;
  CALL SpProductoPrecioGuardar(p_IDEntidad, p_IDProducto, p_IDListaPrecio, IFNULL(p_Precio, 0), NULL, p_IDUsuario);
END $$

-- frmProductoMayorista / frmProductoListaPrecio: the product's wholesale price.
CREATE PROCEDURE SpProductoPrecioMayorista(p_IDEntidad INT, p_IDProducto INT, p_PrecioUnitario DECIMAL(18,2),
  p_Cantidad DECIMAL(18,3), p_PrecioLista DECIMAL(18,2))
BEGIN
  DECLARE v_Procesado BIT(1) DEFAULT 0;
  DECLARE v_Mensaje VARCHAR(200) DEFAULT '';
  DECLARE v_Lista DECIMAL(18,2) DEFAULT IFNULL(p_PrecioLista, (SELECT Precio FROM ProductoListaPrecio
    WHERE IDEntidad = p_IDEntidad AND IDProducto = p_IDProducto AND IDListaPrecio = 1));
  IF NOT EXISTS (SELECT 1 FROM Producto WHERE IDEntidad = p_IDEntidad AND ID = p_IDProducto) THEN
    SET v_Mensaje = 'El producto no existe!';
  ELSEIF IFNULL(p_PrecioUnitario, 0) <= 0 THEN
    SET v_Mensaje = 'Introduzca el precio mayorista!';
  ELSEIF IFNULL(p_Cantidad, 0) <= 1 THEN
    SET v_Mensaje = 'La cantidad debe ser mayor a 1!';
  ELSEIF p_PrecioUnitario >= IFNULL(v_Lista, 0) AND IFNULL(v_Lista, 0) > 0 THEN
    SET v_Mensaje = 'El precio mayorista no puede ser Mayor o Igual al precio de lista!';
  ELSE
    INSERT INTO ProductoPrecioMayorista (IDEntidad, IDProducto, Cantidad, PrecioUnitario, PrecioLista, Activado)
    VALUES (p_IDEntidad, p_IDProducto, p_Cantidad, p_PrecioUnitario, IFNULL(v_Lista, 0), 1)
    ON DUPLICATE KEY UPDATE Cantidad = p_Cantidad, PrecioUnitario = p_PrecioUnitario, PrecioLista = IFNULL(v_Lista, 0), Activado = 1;
    SET v_Procesado = 1, v_Mensaje = 'Registro guardado';
  END IF;
  SELECT v_Procesado AS Procesado, v_Mensaje AS Mensaje;
END $$

-- frmCodigoBarras: a label layout (INS, UPD).
CREATE PROCEDURE SpCodigoBarra(p_IDEntidad INT, p_IDCodigoBarra INT, p_Descripcion VARCHAR(100), p_Impresora VARCHAR(200),
  p_Etiqueta1 VARCHAR(4000), p_Etiqueta2 VARCHAR(4000), p_Etiqueta3 VARCHAR(4000), p_Etiqueta4 VARCHAR(4000), p_CantidadLetras INT, p_CantidadColumnas INT,
  p_Activo TINYINT, p_Operacion VARCHAR(50))
BEGIN
  DECLARE v_Procesado BIT(1) DEFAULT 0;
  DECLARE v_Mensaje VARCHAR(200) DEFAULT '';
  DECLARE v_Op VARCHAR(50) DEFAULT UPPER(TRIM(IFNULL(p_Operacion, '')));
  IF NULLIF(TRIM(p_Descripcion), '') IS NULL THEN
    SET v_Mensaje = 'Introduzca una descripcion!';
  ELSEIF v_Op = 'INS' AND EXISTS (SELECT 1 FROM CodigoBarra WHERE IDEntidad = p_IDEntidad AND IDCodigoBarra = p_IDCodigoBarra) THEN
    SET v_Mensaje = 'El registro ya existe!';
  ELSEIF v_Op = 'UPD' AND NOT EXISTS (SELECT 1 FROM CodigoBarra WHERE IDEntidad = p_IDEntidad AND IDCodigoBarra = p_IDCodigoBarra) THEN
    SET v_Mensaje = 'El registro no existe!';
  ELSEIF v_Op IN ('INS', 'UPD') THEN
    REPLACE INTO CodigoBarra (IDEntidad, IDCodigoBarra, Descripcion, Impresora, Etiqueta1, Etiqueta2, Etiqueta3, Etiqueta4,
      CantidadLetras, CantidadColumnas, Activo)
    VALUES (p_IDEntidad, p_IDCodigoBarra, TRIM(p_Descripcion), IFNULL(p_Impresora, ''), p_Etiqueta1, p_Etiqueta2, p_Etiqueta3,
      p_Etiqueta4, IFNULL(p_CantidadLetras, 0), IFNULL(p_CantidadColumnas, 1), IFNULL(p_Activo, 1));
    SET v_Procesado = 1, v_Mensaje = 'Registro guardado';
  ELSE
    SET v_Mensaje = 'Operacion no valida!';
  END IF;
  SELECT v_Procesado AS Procesado, v_Mensaje AS Mensaje;
END $$

-- The name of a price list (ListaPrecio is 03_10_listaprecio.sql's table, read when the view is queried).
CREATE FUNCTION FListaPrecioDescripcion(p_IDEntidad INT, p_ID INT) RETURNS VARCHAR(100) NOT DETERMINISTIC READS SQL DATA
  RETURN IFNULL((SELECT Descripcion FROM ListaPrecio WHERE IDEntidad = p_IDEntidad AND ID = p_ID), '') $$

DELIMITER ;

CREATE VIEW VProductoListaPrecio AS
  SELECT PLP.IDEntidad, PLP.IDProducto, PLP.IDProducto AS ID, P.Descripcion AS Producto, P.Referencia, P.CodigoBarra,
         PLP.IDListaPrecio, FListaPrecioDescripcion(PLP.IDEntidad, PLP.IDListaPrecio) AS ListaPrecio, PLP.Precio, PLP.PrecioMinimo,
         IFNULL(M.PrecioUnitario, 0) AS PrecioMayorista, IFNULL(M.Cantidad, 0) AS CantidadMayorista,
         P.CostoPromedio AS Costo, P.CostoPromedio
  FROM ProductoListaPrecio PLP
  JOIN Producto P ON P.IDEntidad = PLP.IDEntidad AND P.ID = PLP.IDProducto
  LEFT JOIN ProductoPrecioMayorista M ON M.IDEntidad = PLP.IDEntidad AND M.IDProducto = PLP.IDProducto AND M.Activado = 1;

DELIMITER $$

-- frmClasificacion1 / 2 / 3 (RPC SpTipoProducto, SpLinea, SpSubLinea): INS / UPD / DEL of one level of the
-- product classification (table TipoProducto, Linea or SubLinea, the product's IDTipoProducto, IDLinea or IDSubLinea).
CREATE PROCEDURE SpClasificacionGuardar(p_Tabla VARCHAR(20), p_IDEntidad INT, p_ID INT, p_Descripcion VARCHAR(100),
  p_Operacion VARCHAR(50), INOUT p_Mensaje VARCHAR(200), INOUT p_Procesado VARCHAR(5))
proc: BEGIN
  DECLARE v_Op VARCHAR(50) DEFAULT UPPER(TRIM(IFNULL(p_Operacion, '')));
  DECLARE v_Descripcion VARCHAR(100) DEFAULT TRIM(IFNULL(p_Descripcion, ''));
  DECLARE v_Existe, v_Repetida, v_Usada INT;
  SET p_Procesado = 'False';
  SET v_Existe = CASE p_Tabla
        WHEN 'TipoProducto' THEN (SELECT COUNT(*) FROM TipoProducto WHERE IDEntidad = p_IDEntidad AND ID = p_ID)
        WHEN 'Linea' THEN (SELECT COUNT(*) FROM Linea WHERE IDEntidad = p_IDEntidad AND ID = p_ID)
        ELSE (SELECT COUNT(*) FROM SubLinea WHERE IDEntidad = p_IDEntidad AND ID = p_ID) END,
      v_Repetida = CASE p_Tabla
        WHEN 'TipoProducto' THEN (SELECT COUNT(*) FROM TipoProducto WHERE IDEntidad = p_IDEntidad AND Descripcion = v_Descripcion AND ID <> IFNULL(p_ID, 0))
        WHEN 'Linea' THEN (SELECT COUNT(*) FROM Linea WHERE IDEntidad = p_IDEntidad AND Descripcion = v_Descripcion AND ID <> IFNULL(p_ID, 0))
        ELSE (SELECT COUNT(*) FROM SubLinea WHERE IDEntidad = p_IDEntidad AND Descripcion = v_Descripcion AND ID <> IFNULL(p_ID, 0)) END,
      v_Usada = (SELECT COUNT(*) FROM Producto WHERE IDEntidad = p_IDEntidad
                 AND p_ID = CASE p_Tabla WHEN 'TipoProducto' THEN IDTipoProducto WHEN 'Linea' THEN IDLinea ELSE IDSubLinea END);
  IF v_Op NOT IN ('INS', 'UPD', 'DEL') THEN SET p_Mensaje = 'Operacion no valida!'; LEAVE proc; END IF;
  IF v_Op IN ('UPD', 'DEL') AND v_Existe = 0 THEN SET p_Mensaje = 'El registro no existe!'; LEAVE proc; END IF;
  IF v_Op = 'DEL' AND v_Usada > 0 THEN SET p_Mensaje = 'La clasificacion esta asignada a productos, no se puede eliminar!'; LEAVE proc; END IF;
  IF v_Op <> 'DEL' AND v_Descripcion = '' THEN SET p_Mensaje = 'Debe ingresar una descripcion valida!'; LEAVE proc; END IF;
  IF v_Op <> 'DEL' AND v_Repetida > 0 THEN SET p_Mensaje = 'Ya existe una clasificacion con la misma descripcion!'; LEAVE proc; END IF;
  SET @e = p_IDEntidad, @i = p_ID, @d = v_Descripcion;
  IF v_Op = 'DEL' THEN
    SET @q = CONCAT('DELETE FROM ', p_Tabla, ' WHERE IDEntidad = ? AND ID = ?');
    PREPARE s FROM @q; EXECUTE s USING @e, @i; DEALLOCATE PREPARE s;
    SET p_Procesado = 'True', p_Mensaje = 'Registro eliminado!'; LEAVE proc;
  END IF;
  IF v_Op = 'INS' AND (p_ID IS NULL OR v_Existe > 0) THEN
    SET @q = CONCAT('SELECT IFNULL(MAX(ID), 0) + 1 INTO @i FROM ', p_Tabla, ' WHERE IDEntidad = ?');
    PREPARE s FROM @q; EXECUTE s USING @e; DEALLOCATE PREPARE s;
  END IF;
  SET @q = CONCAT('INSERT INTO ', p_Tabla, ' (IDEntidad, ID, Descripcion) VALUES (?, ?, ?) ON DUPLICATE KEY UPDATE Descripcion = VALUES(Descripcion)');
  PREPARE s FROM @q; EXECUTE s USING @e, @i, @d; DEALLOCATE PREPARE s;
  SET p_Procesado = 'True', p_Mensaje = 'Registro guardado!';
END $$

CREATE PROCEDURE SpTipoProducto(p_IDEntidad INT, p_ID INT, p_Descripcion VARCHAR(100), p_Operacion VARCHAR(50),
  INOUT p_Mensaje VARCHAR(200), INOUT p_Procesado VARCHAR(5), p_IDUsuario INT, p_IDTerminal INT)
  CALL SpClasificacionGuardar('TipoProducto', p_IDEntidad, p_ID, p_Descripcion, p_Operacion, p_Mensaje, p_Procesado) $$

CREATE PROCEDURE SpLinea(p_IDEntidad INT, p_ID INT, p_Descripcion VARCHAR(100), p_Operacion VARCHAR(50),
  INOUT p_Mensaje VARCHAR(200), INOUT p_Procesado VARCHAR(5), p_IDUsuario INT, p_IDTerminal INT)
  CALL SpClasificacionGuardar('Linea', p_IDEntidad, p_ID, p_Descripcion, p_Operacion, p_Mensaje, p_Procesado) $$

CREATE PROCEDURE SpSubLinea(p_IDEntidad INT, p_ID INT, p_Descripcion VARCHAR(100), p_Operacion VARCHAR(50),
  INOUT p_Mensaje VARCHAR(200), INOUT p_Procesado VARCHAR(5), p_IDUsuario INT, p_IDTerminal INT)
  CALL SpClasificacionGuardar('SubLinea', p_IDEntidad, p_ID, p_Descripcion, p_Operacion, p_Mensaje, p_Procesado) $$

-- frmProductoPrecioEspecial (RPC): INS a price for a quantity of the product (the sale screen offers it), DEL one by @ID.
CREATE PROCEDURE SpProductoPrecioEspecial(p_IDEntidad INT, p_IDProducto INT, p_ID INT, p_Cantidad DECIMAL(18,3),
  p_PrecioUnitario DECIMAL(18,2), p_Operacion VARCHAR(50), INOUT p_Mensaje VARCHAR(200), INOUT p_Procesado VARCHAR(5),
  p_IDUsuario INT, p_IDTerminal INT)
proc: BEGIN
  DECLARE v_Op VARCHAR(50) DEFAULT UPPER(TRIM(IFNULL(p_Operacion, '')));
  SET p_Procesado = 'False';
  IF NOT EXISTS (SELECT 1 FROM Producto WHERE IDEntidad = p_IDEntidad AND ID = p_IDProducto) THEN
    SET p_Mensaje = 'El producto no existe!'; LEAVE proc;
  END IF;
  IF v_Op = 'DEL' THEN
    DELETE FROM ProductoPrecioEspecial WHERE IDEntidad = p_IDEntidad AND IDProducto = p_IDProducto AND ID = p_ID;
    SET p_Procesado = 'True', p_Mensaje = 'Registro eliminado!'; LEAVE proc;
  END IF;
  IF v_Op <> 'INS' THEN SET p_Mensaje = 'Operacion no valida!'; LEAVE proc; END IF;
  IF IFNULL(p_Cantidad, 0) <= 0 THEN SET p_Mensaje = 'Ingrese una cantidad valida!'; LEAVE proc; END IF;
  IF IFNULL(p_PrecioUnitario, 0) <= 0 THEN SET p_Mensaje = 'Ingrese un precio valido!'; LEAVE proc; END IF;
  INSERT INTO ProductoPrecioEspecial (IDEntidad, IDProducto, ID, Descripcion, Cantidad, PrecioUnitario)
  SELECT p_IDEntidad, p_IDProducto, IFNULL(MAX(ID), 0) + 1, CONCAT(CAST(p_Cantidad AS DOUBLE), ' x ', CAST(p_PrecioUnitario AS DOUBLE)), p_Cantidad, p_PrecioUnitario
  FROM ProductoPrecioEspecial WHERE IDEntidad = p_IDEntidad AND IDProducto = p_IDProducto;
  SET p_Procesado = 'True', p_Mensaje = 'Registro guardado!';
END $$

-- frmControlExistencia (RPC): whether the product's stock is controlled (counted by the inventory, checked on sale).
CREATE PROCEDURE SpProductoControlarExistencia(p_IDEntidad INT, p_IDProducto INT, p_ControlarExistencia TINYINT,
  INOUT p_Mensaje VARCHAR(200), INOUT p_Procesado VARCHAR(5), p_IDUsuario INT, p_IDTerminal INT)
BEGIN
  UPDATE Producto SET ControlarExistencia = IFNULL(p_ControlarExistencia, ControlarExistencia)
  WHERE IDEntidad = p_IDEntidad AND ID = p_IDProducto;
  SET p_Procesado = IF(ROW_COUNT() >= 0 AND EXISTS (SELECT 1 FROM Producto WHERE IDEntidad = p_IDEntidad AND ID = p_IDProducto), 'True', 'False'),
      p_Mensaje = IF(p_Procesado = 'True', 'Registro guardado!', 'El producto no existe!');
END $$

DELIMITER ;
