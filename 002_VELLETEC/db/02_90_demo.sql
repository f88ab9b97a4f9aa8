-- Demo data of entity 1 (made by 01_90_demo.sql): two product classifications with five
-- products, their barcodes, prices of price list 1 (the list 03_90_demo.sql creates as ID 1), opening stock
-- in depot 1, a supplier, expense concepts, a bank with an account and a barcode label layout.
-- Product 5 is sold by weight: scale labels 2000050 + 5-digit grams + check digit find it.

INSERT INTO TipoProducto (IDEntidad, ID, Descripcion) VALUES (1, 1, 'BEBIDAS'), (1, 2, 'ALMACEN');
INSERT INTO Linea (IDEntidad, ID, Descripcion) VALUES (1, 1, 'GASEOSAS'), (1, 2, 'AGUAS'), (1, 3, 'SECOS'), (1, 4, 'LACTEOS');

INSERT INTO Producto (IDEntidad, ID, Referencia, CodigoBarra, Descripcion, DescripcionTPV, IDTipoProducto, IDLinea, IDImpuesto,
                      IncluirFavorito, Color, CostoPromedio, UltimoCosto, Kilo, StockInicial) VALUES
  (1, 1, '00001', '7840001000011', 'GASEOSA COLA 500 ML', 'COLA 500', 1, 1, 1, 1, -16776961, 3636, 3636, 0, 48),
  (1, 2, '00002', '7840001000028', 'AGUA MINERAL 500 ML', 'AGUA 500', 1, 2, 1, 1, -16711681, 1818, 1818, 0, 60),
  (1, 3, '00003', '7840001000035', 'GALLETITAS DULCES 200 G', 'GALLETITAS', 2, 3, 1, 1, -23296, 3182, 3182, 0, 30),
  (1, 4, '00004', '7840001000042', 'ARROZ 1 KG', 'ARROZ 1KG', 2, 3, 2, 0, -1, 5714, 5714, 0, 25),
  (1, 5, '00005', '2000050', 'QUESO PARAGUAY POR KG', 'QUESO KG', 2, 4, 2, 0, -256, 28571, 28571, 1, 10);

-- A six-pack of product 1 scans as six units.
INSERT INTO ProductoCodigoBarra (IDEntidad, IDProducto, CodigoBarra, Cantidad) VALUES (1, 1, '7840001000103', 6);

INSERT INTO ProductoListaPrecio (IDEntidad, IDProducto, IDListaPrecio, Precio, PrecioMinimo) VALUES
  (1, 1, 1, 7000, 6000), (1, 2, 1, 4000, 3500), (1, 3, 1, 6000, 5000), (1, 4, 1, 9500, 8500), (1, 5, 1, 45000, 40000);

-- From 12 units on, product 2 costs 3500 each.
INSERT INTO ProductoPrecioMayorista (IDEntidad, IDProducto, Cantidad, PrecioUnitario, PrecioLista) VALUES (1, 2, 12, 3500, 4000);

CALL SpExistenciaMover(1, NULL, 1, 1, 48, 'STOCK INICIAL', '', 4000, 7000, NOW());
CALL SpExistenciaMover(1, NULL, 1, 2, 60, 'STOCK INICIAL', '', 2000, 4000, NOW());
CALL SpExistenciaMover(1, NULL, 1, 3, 30, 'STOCK INICIAL', '', 3500, 6000, NOW());
CALL SpExistenciaMover(1, NULL, 1, 4, 25, 'STOCK INICIAL', '', 6000, 9500, NOW());
CALL SpExistenciaMover(1, NULL, 1, 5, 10, 'STOCK INICIAL', '', 30000, 45000, NOW());

INSERT INTO Proveedor (IDEntidad, ID, RazonSocial, RUC, Referencia, Direccion, Telefono, PlazoCredito) VALUES
  (1, 1, 'DISTRIBUIDORA DEMO S.A.', '80012345-6', 'DIST', 'Ruta 2 km 15', '021 555 000', 30);

INSERT INTO Concepto (IDEntidad, ID, Descripcion, Codigo) VALUES
  (1, 1, 'ALQUILER', 'ALQ'), (1, 2, 'ENERGIA ELECTRICA', 'ANDE'), (1, 3, 'SERVICIOS VARIOS', 'SERV');

INSERT INTO Banco (IDEntidad, ID, Descripcion, Referencia) VALUES (1, 1, 'BANCO DEMO', 'BD');
INSERT INTO CuentaBancaria (IDEntidad, ID, IDBanco, Numero) VALUES (1, 1, 1, '1234567890');

-- EPL label: description on two lines, EAN-13 barcode and price ([..] are filled by CCodigoBarra).
INSERT INTO CodigoBarra (IDEntidad, IDCodigoBarra, Descripcion, Impresora, Etiqueta1, CantidadLetras, CantidadColumnas) VALUES
  (1, 1, 'ETIQUETA 50X30', 'PDF', CONCAT('A20,10,0,3,1,1,N,"[PRODUCTO1]"', CHAR(13, 10), 'A20,35,0,3,1,1,N,"[PRODUCTO2]"', CHAR(13, 10),
   'B20,60,0,E30,2,4,60,B,"[CODIGOBARRA]"', CHAR(13, 10), 'A20,150,0,4,1,1,N,"Gs. [PRECIO]"'), 20, 1);
