-- Demo data of entity 1: collection platforms with a blank placeholder logo (a 16x16 white PNG;
-- ocxPlataformaCobranzaSeleccion needs an image), the invoice layout for the auto-printer (Informe:
-- the Crystal stand-in only needs the layout's name, Archivo is a placeholder of a few bytes, not a
-- real .rpt), and a day of business recorded through the 03_* and 02_* procedures as their screens call
-- them, so the reports, books and the auto-printer have rows: a purchase and an expense, a register
-- opened with three tickets (one invoiced at cash, one paid by card with a collection-point bill,
-- one on credit and invoiced on credit), a cash exit, and the register closed with its balance.

INSERT INTO PlataformaCobranza (IDEntidad, IDPlataformaCobranza, Descripcion, Imagen) VALUES
  (0, 1, 'AQUI PAGO', X'89504E470D0A1A0A0000000D494844520000001000000010080200000090916836000000144944415478DA63F84F226018D530AA61F86A0000AFADFD1F6DE8A0CA0000000049454E44AE426082'),
  (0, 2, 'PAGO EXPRESS', X'89504E470D0A1A0A0000000D494844520000001000000010080200000090916836000000144944415478DA63F84F226018D530AA61F86A0000AFADFD1F6DE8A0CA0000000049454E44AE426082');
INSERT INTO PlataformaCobranzaEntidad (IDEntidad, IDPlataformaCobranza) VALUES (1, 1), (1, 2);

INSERT INTO Informe (IDEntidad, Descripcion, nombre, version, Fecha, Archivo)
VALUES (0, 'FACTURA A4', 'FACTURA A4', 1, NOW(), CAST('RPT PLACEHOLDER' AS BINARY));
UPDATE PuntoExpedicion SET Formato = 'FACTURA A4' WHERE IDEntidad = 1 AND ID = 1;

-- A purchase of 24 colas and 10 rice on credit, and the electricity bill (10% tax).
CALL SpCompra(1, NULL, NULL, CURDATE(), CURDATE(), 7, '001-001-0004567', 'Compra demo', 0, 0, 0, 1, 1, 1, 1, '15000001', CURDATE() + INTERVAL 6 MONTH,
              'INS', 6, 1, 1, 1, 1);
SET @compra = (SELECT MAX(IDTransaccion) FROM Compra WHERE IDEntidad = 1);
CALL SpDetalleCompra(1, @compra, 1, NULL, 1, NULL, 24, 4000, NULL, NULL, NULL, 'INS', NULL, NULL, 0);
CALL SpDetalleCompra(1, @compra, 4, NULL, 1, NULL, 10, 6300, NULL, NULL, NULL, 'INS', NULL, NULL, 0);
CALL SpGasto(1, NULL, NULL, 8, '001-002-0123456', NOW(), 2, 'Energia electrica', 110000, 0, 1, 1, 'INS', 7, 1, 1, 1, 1);
SET @gasto = (SELECT MAX(IDTransaccion) FROM Gasto WHERE IDEntidad = 1);
CALL SpDetalleImpuesto(1, @gasto, 1, 110000, NULL, NULL, NULL, 'INS', 1, 1, @m, @p);

-- The register of terminal 1.
CALL SpCaja(1, 100000, 'Apertura demo', NULL, 'APERTURA', 4, 1, 1, 1, 1, NULL, NULL);
SET @caja = (SELECT MAX(IDTransaccion) FROM Caja WHERE IDEntidad = 1);

-- Ticket 1: two colas, biscuits and rice, paid in cash and invoiced to Juan Perez.
CALL SpTicketGenerar(1, 1, @caja, 1, 3, 1, 1, 1, 1, NULL);
SET @t = (SELECT MAX(IDTransaccion) FROM Ticket WHERE IDEntidad = 1);
CALL SpDetalleTicket(1, @t, 1, NULL, 2, 1, 'INS', 1, 1, 1, 1, NULL, 0, NULL, 0, 0, 0, NULL, NULL, NULL);
CALL SpDetalleTicket(1, @t, 3, NULL, 1, 1, 'INS', 1, 1, 1, 1, NULL, 0, NULL, 0, 0, 0, NULL, NULL, NULL);
CALL SpDetalleTicket(1, @t, 4, NULL, 1, 1, 'INS', 1, 1, 1, 1, NULL, 0, NULL, 0, 0, 0, NULL, NULL, NULL);
CALL SpEfectivo(1, 'TICKET', @t, 29500, 50000, 3, 1, 1, 1, 1, NULL);
CALL SpTicketCobrar(1, @t, @caja, 0, NULL, 'COBRAR', 3, 1, 1, 1, 1, NULL);
CALL SpTicket(1, @t, @caja, 'FACTURAR', NULL, 3, 1, 1, 1, 1, NULL, NULL, 2, 1, NULL, NULL, NULL, NULL, NULL, 0, NULL, NULL, NULL, NULL, NULL, NULL);

-- Ticket 2: three waters paid by debit card, with a collection-point bill paid alongside.
CALL SpTicketGenerar(1, 1, @caja, 1, 3, 1, 1, 1, 1, NULL);
SET @t = (SELECT MAX(IDTransaccion) FROM Ticket WHERE IDEntidad = 1);
CALL SpDetalleTicket(1, @t, 2, NULL, 3, 1, 'INS', 1, 1, 1, 1, NULL, 0, NULL, 0, 0, 0, NULL, NULL, NULL);
CALL SpPagoTarjeta(1, 'TICKET', @t, 12000, 12000, 1, '778899', '', 3, 1, 1, 1, 1, NULL, NULL);
CALL SpTicketCobrar(1, @t, @caja, 0, NULL, 'COBRAR', 3, 1, 1, 1, 1, NULL);
CALL SpBocaCobranza(1, 'INS', NULL, @t, @caja, 1, 'ANDE 123456', 85000, 1, 1);

-- Ticket 3: half a kilo of cheese and two rice on the account of Comercial Ejemplo, invoiced on credit.
CALL SpTicketGenerar(1, 1, @caja, 1, 3, 1, 1, 1, 1, NULL);
SET @t = (SELECT MAX(IDTransaccion) FROM Ticket WHERE IDEntidad = 1);
CALL SpTicketCliente(1, @t, 3, @caja, 3, 1, 1, 1, 1);
CALL SpDetalleTicket(1, @t, 5, NULL, 0.5, 1, 'INS', 1, 1, 1, 1, NULL, 0, NULL, 0, 0, 0, NULL, NULL, NULL);
CALL SpDetalleTicket(1, @t, 4, NULL, 2, 1, 'INS', 1, 1, 1, 1, NULL, 0, NULL, 0, 0, 0, NULL, NULL, NULL);
CALL SpTicketCredito(1, @t, @caja, 3, 1, 1, 1, 1);
CALL SpTicket(1, @t, @caja, 'FACTURAR', NULL, 3, 1, 1, 1, 1, NULL, NULL, 3, 1, NULL, NULL, NULL, NULL, NULL, 1, NULL, NULL, NULL, NULL, NULL, NULL);

-- 20,000 taken out of the drawer, then the register closed with what it should hold.
CALL SpMovimientoCaja(1, NULL, NULL, NOW(), NULL, '', 1, 0, 'PROVEEDOR HIELO', 'Compra de hielo', 20000, 0, @caja, 'INS', 5, 1, 1, 1, 1);
SET @saldo = (SELECT SaldoCaja FROM VCaja WHERE IDTransaccion = @caja);
CALL SpCaja(1, NULL, 'Cierre demo', NULL, 'CIERRE', 4, 1, 1, 1, 1, @caja, @saldo);
