-- The taxpayer register (database Producto, an outside server the code reaches with its own
-- connection string) that the SQL Server stand-in serves: frmNuevoCliente and frmRegistro look
-- names up by RUC or business name in table Cliente. A few demo rows.
CREATE TABLE Cliente (Ruc VARCHAR(20) NOT NULL PRIMARY KEY, RazonSocial VARCHAR(200) NOT NULL);
INSERT INTO Cliente (Ruc, RazonSocial) VALUES
  ('80000001-5', 'COMERCIAL DEMO S.A.'),
  ('80000002-3', 'DISTRIBUIDORA EJEMPLO S.R.L.'),
  ('1234567-8', 'PÉREZ GÓMEZ, JUAN'),
  ('2345678-9', 'NÚÑEZ, MARÍA');
-- The stand-in translates Convert(bit, x) / Cast(x As Bit) to FBit(x).
CREATE FUNCTION FBit(v INT) RETURNS BIT(1) DETERMINISTIC RETURN v;
