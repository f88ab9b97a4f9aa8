-- Demo data: entity 1 with its base rows (SpRegistrarEntidad: branch, depot, terminal 1, admin / 12345
-- with every access, settings, taxes, currencies, voucher types, bank notes), plus stamped points of issue,
-- today's dollar rate and the invoice print form. Terminal 1 has a placeholder code: the program computes this
-- machine's code and registers it through frmAccesoTerminal (SpTerminal) on first start.

CALL SpRegistrarEntidad(1, 'VELLETEC DEMO S.A.', '80000001-1', 'VELLETEC DEMO', 'Avda. Principal 123', '021 000 000',
                        'DEMO DEMO DEMO');

UPDATE Entidad SET Sucursales = '5', Terminales = '10' WHERE IDEntidad = 1;

-- Today's rate of the dollar (currency 2; the guarani, currency 1, is always 1).
INSERT INTO Cotizacion (IDEntidad, IDMoneda, Fecha, Cotizacion) VALUES (1, 2, CURDATE(), 7300);

-- Points of issue: invoices printed by the ticket printer (auto-printer), invoices on the pre-printed
-- form below, credit notes; stamp valid from a month ago for a year.
INSERT INTO PuntoExpedicion (IDEntidad, ID, IDTipoComprobante, IDSucursal, Referencia, Descripcion, Timbrado, InicioVigencia,
                             Vencimiento, NumeracionDesde, NumeracionHasta, ProximoNumero, AutoImpresor, Ticket) VALUES
  (1, 1, 1, 1, '001', 'FACTURA TICKET', '12345678', CURDATE() - INTERVAL 1 MONTH, CURDATE() + INTERVAL 11 MONTH, 1, 9999999, 1, 1, 1),
  (1, 2, 1, 1, '002', 'FACTURA PREIMPRESA', '12345679', CURDATE() - INTERVAL 1 MONTH, CURDATE() + INTERVAL 11 MONTH, 1, 5000, 1, 0, 0),
  (1, 3, 2, 1, '001', 'NOTA DE CREDITO', '12345678', CURDATE() - INTERVAL 1 MONTH, CURDATE() + INTERVAL 11 MONTH, 1, 9999999, 1, 1, 1);

-- The pre-printed invoice: header fields from VVenta, lines from VDetalleVenta (views of 03_70_venta.sql), two copies per sheet.
INSERT INTO FormularioImpresion (IDEntidad, IDFormularioImpresion, IDImpresion, Descripcion, Vista, VistaDetalle, Detalle,
                                 CantidadDetalle, Copias) VALUES
  (1, 1, 1, 'FACTURA PREIMPRESA', 'VVenta', 'VDetalleVenta', 1, 10, 2);

INSERT INTO DetalleFormularioImpresion (IDEntidad, IDFormularioImpresion, IDDetalleFormularioImpresion, NombreCampo, Campo,
                                        Valor, Detalle, PosicionX, PosicionY, Numerico, Alineacion, Largo) VALUES
  (1, 1, 1, 'Comprobante', 'Comprobante', '001-002-0000001', 0, 600, 110, 0, 'Izquierda', 0),
  (1, 1, 2, 'Fec', 'Fecha', '01/01/2025', 0, 600, 150, 0, 'Izquierda', 0),
  (1, 1, 3, 'Cliente', 'Cliente', 'CONSUMIDOR FINAL', 0, 120, 190, 0, 'Izquierda', 45),
  (1, 1, 4, 'RUC', 'RUC', '44444401-7', 0, 600, 190, 0, 'Izquierda', 0),
  (1, 1, 5, 'Direccion', 'Direccion', 'ASUNCION', 0, 120, 215, 0, 'Izquierda', 45),
  (1, 1, 6, 'Telefono', 'Telefono', '021 000 000', 0, 600, 215, 0, 'Izquierda', 0),
  (1, 1, 7, 'Condicion', 'Condicion', 'CONTADO', 0, 600, 240, 0, 'Izquierda', 0),
  (1, 1, 8, 'Cantidad', 'Cantidad', '1', 1, 90, 290, 1, 'Derecha', 0),
  (1, 1, 9, 'Producto', 'Producto', 'PRODUCTO DE PRUEBA', 1, 120, 290, 0, 'Izquierda', 45),
  (1, 1, 10, 'PrecioUnitario', 'Precio', '10000', 1, 620, 290, 1, 'Derecha', 0),
  (1, 1, 11, 'Total', 'Total linea', '10000', 1, 780, 290, 1, 'Derecha', 0),
  (1, 1, 12, 'Total', 'Total', '10000', 0, 780, 500, 1, 'Derecha', 0),
  (1, 1, 13, 'TotalImpuesto', 'Total IVA', '909', 0, 780, 525, 1, 'Derecha', 0);

INSERT INTO FormularioImpresionCopia (IDEntidad, IDFormularioImpresion, ID, Descripcion, PosicionX, PosicionY) VALUES
  (1, 1, 1, 'DUPLICADO', 0, 580);

-- Terminal 1 prints it on the default queue of the machine's CUPS (cups-pdf).
INSERT INTO FormularioImpresionTerminal (IDEntidad, IDTerminal, IDFormularioImpresion, Impresora) VALUES (1, 1, 1, 'PDF');
