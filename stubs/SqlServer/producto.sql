-- The taxpayer register (database Producto, an outside server the code reaches with its own
-- connection string) that the SQL Server stand-in serves: frmNuevoCliente and frmRegistro look
-- names up by RUC or business name in table Cliente. A few demo rows.
CREATE TABLE Cliente (Ruc VARCHAR(20) NOT NULL PRIMARY KEY, RazonSocial VARCHAR(200) NOT NULL);
INSERT INTO Cliente (Ruc, RazonSocial) VALUES
  ('80000001-5', 'COMERCIAL DEMO S.A.'),
  ('80000002-3', 'DISTRIBUIDORA EJEMPLO S.R.L.'),
  ('1234567-8', 'PÉREZ GÓMEZ, JUAN'),
  ('2345678-9', 'NÚÑEZ, MARÍA');
-- The generic product base in the same database: CSistema.ProcesarBaseGenerica keeps it, frmBuscarProducto
-- and frmNuevoProducto look products up in it by barcode or description.
CREATE TABLE Producto (CodigoBarra VARCHAR(50) NOT NULL PRIMARY KEY, Descripcion VARCHAR(200) NOT NULL,
  Impuesto VARCHAR(10) NOT NULL DEFAULT '10%', Precio DECIMAL(18,2) NOT NULL DEFAULT 0);
INSERT INTO Producto (CodigoBarra, Descripcion, Impuesto, Precio) VALUES
  ('7790001000017', 'YERBA MATE 500 G', '10%', 14500),
  ('7790001000024', 'ACEITE DE GIRASOL 900 ML', '10%', 18900),
  ('7790001000031', 'LECHE ENTERA 1 L', '5%', 7200);
-- The stand-in translates Convert(bit, x) / Cast(x As Bit) to FBit(x).
CREATE FUNCTION FBit(v INT) RETURNS BIT(1) DETERMINISTIC RETURN v;
