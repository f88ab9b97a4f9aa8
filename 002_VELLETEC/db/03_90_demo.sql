-- Demo data of entity 1: price lists (1 is the list of 02_90_demo.sql's prices, the default;
-- 2 has no prices yet), customer types, a vendor, three customers (1 the default "consumidor
-- final", 3 a credit customer), staff, a delivery rider, two salons with tables, side dishes, a
-- complement and a pet. No register is open: the cashier opens one (frmApertura) and sells there.

INSERT INTO ListaPrecio (IDEntidad, ID, Descripcion, Referencia, Predeterminado) VALUES
  (1, 1, 'LISTA GENERAL', 'GEN', 1), (1, 2, 'MAYORISTA', 'MAY', 0);

INSERT INTO TipoCliente (IDEntidad, ID, Descripcion) VALUES (1, 1, 'MINORISTA'), (1, 2, 'MAYORISTA');

INSERT INTO Vendedor (IDEntidad, ID, Nombres, NroDocumento, Celular, Referencia) VALUES
  (1, 1, 'CARLOS GOMEZ', '3456789', '0981 111 222', 'V01');

INSERT INTO Cliente (IDEntidad, ID, RazonSocial, RUC, CI, Referencia, Telefono, Celular, Direccion, Email, Predeterminado,
                     IDListaPrecio, IDTipoCliente, IDVendedor, PlazoCredito) VALUES
  (1, 1, 'CONSUMIDOR FINAL', 'XXX', 0, 'CF', '', '', '', '', 1, NULL, 1, NULL, 0),
  (1, 2, 'JUAN PEREZ', '1234567-9', 1, '1234567', '021 222 333', '0982 333 444', 'Calle Palma 456', 'juan@example.com', 0,
   1, 1, 1, 0),
  (1, 3, 'COMERCIAL EJEMPLO S.A.', '80055555-4', 0, 'CEJ', '021 444 555', '0983 555 666', 'Avda. Mcal. Lopez 789',
   'compras@example.com', 0, 1, 2, 1, 30);

INSERT INTO Personal (IDEntidad, ID, Nombres, NroDocumento, Celular, Codigo) VALUES
  (1, 1, 'ANA BENITEZ', '2345678', '0984 777 888', 'P01');

INSERT INTO Delivery (IDEntidad, ID, Nombres, NroDocumento, Celular, Codigo) VALUES
  (1, 1, 'PEDRO ACOSTA', '4567890', '0985 999 000', 'D01');

INSERT INTO Salon (IDEntidad, IDSalon, Descripcion, IDSucursal, Color) VALUES
  (1, 1, 'SALON PRINCIPAL', 1, -3355444), (1, 2, 'TERRAZA', 1, -7278960);

INSERT INTO Mesa (IDEntidad, IDMesa, Numero, IDSalon, Color, Sillas) VALUES
  (1, 1, 1, 1, -3355444, 4), (1, 2, 2, 1, -3355444, 4), (1, 3, 3, 1, -3355444, 2), (1, 4, 4, 1, -3355444, 6),
  (1, 5, 1, 2, -7278960, 4), (1, 6, 2, 2, -7278960, 4);

INSERT INTO Guarnicion (IDEntidad, IDGuarnicion, Descripcion) VALUES (1, 1, 'ARROZ'), (1, 2, 'PAPAS FRITAS'), (1, 3, 'ENSALADA');

INSERT INTO Complemento (IDEntidad, IDComplemento, Descripcion) VALUES (1, 1, 'PUNTO DE COCCION');
INSERT INTO DetalleComplemento (IDEntidad, IDComplemento, ID, Descripcion) VALUES
  (1, 1, 1, 'JUGOSO'), (1, 1, 2, 'A PUNTO'), (1, 1, 3, 'BIEN COCIDO');

INSERT INTO Raza (IDEntidad, IDRaza, Raza) VALUES (1, 1, 'MESTIZO'), (1, 2, 'CANICHE'), (1, 3, 'SIAMES');
INSERT INTO Mascota (IDEntidad, IDMascota, IDCliente, Nombre, FechaNacimiento, IDRaza, Macho) VALUES
  (1, 1, 2, 'FIRULAIS', CURDATE() - INTERVAL 27 MONTH, 1, 1);
