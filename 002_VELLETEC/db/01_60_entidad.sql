-- A new entity (CLicencia.InfoLicencia: SpRegistrarEntidad when VEntidad has no row for the
-- licence's entity): the entity and the base rows any entity needs to log in and work. The demo data
-- (01_90_demo.sql) registers entity 1 through it. Seeded numbers, the same for every entity:
--   Sucursal 1, Deposito 1, Terminal 1 (CodigoActivacion = @CodigoTerminal), Perfil 1 ADMINISTRADOR
--   (every access) and 2 CAJERO, Usuario 1 admin / 12345;
--   Moneda 1 GUARANI (no decimals), 2 DOLAR; Impuesto 1 IVA 10% ('10%'), 2 IVA 5% ('5%'), 3 EXENTO ('EX');
--   Operacion (ID Codigo FormName): 1 FATCLI frmVenta, 2 NCR frmNotaCredito, 3 TIC frmTicket,
--   4 CAJ frmApertura, 5 MCJA frmMovimientoCaja, 6 COMP frmCompra, 7 GAS frmGasto, 8 MOV frmMovimientoStock,
--   9 INV frmInventario, 10 REC frmTicketRecibo, 11 PED frmPedido, 12 OP frmOrdenPago,
--   13 NCRP frmNotaCreditoProveedor;
--   TipoComprobante (ID Codigo operation): 1 FAT 1, 2 NCR 2, 3 TIC 3, 4 CAJ 4, 5 ING 5, 6 EGR 5, 7 FAC 6,
--   8 FAC 7, 9 MOV 8, 10 INV 9, 11 REC 10, 12 PED 11, 13 OP 12, 14 NCP 13;
--   TipoOperacion of MOV: 1 ENTRADA, 2 SALIDA, 3 TRANSFERENCIA;
--   Impresion: 1 FACTURA (VVenta / VDetalleVenta), 2 NOTA DE CREDITO (VNotaCredito / VDetalleNotaCredito),
--   3 RECIBO (VRecibo); bank notes and coins of the guarani.

DELIMITER $$

CREATE PROCEDURE SpRegistrarEntidad(p_IDEntidad INT, p_RazonSocial VARCHAR(200), p_RUC VARCHAR(50),
  p_NombreFantasia VARCHAR(200), p_Direccion VARCHAR(200), p_Telefono VARCHAR(100), p_CodigoTerminal VARCHAR(300))
BEGIN
  DECLARE v_Procesado BIT(1) DEFAULT 0;
  DECLARE v_Mensaje VARCHAR(200);
  DECLARE e INT DEFAULT p_IDEntidad;
  IF e IS NULL THEN
    SET v_Mensaje = 'Falta el numero de entidad!';
  ELSEIF EXISTS (SELECT 1 FROM Entidad WHERE IDEntidad = e) THEN
    SET v_Mensaje = 'La entidad ya esta registrada!';
  ELSE
    INSERT INTO Entidad (IDEntidad, RazonSocial, RUC, NombreFantasia, Direccion, Telefono)
    VALUES (e, IFNULL(p_RazonSocial, ''), IFNULL(p_RUC, ''),
            IFNULL(NULLIF(TRIM(p_NombreFantasia), ''), IFNULL(p_RazonSocial, '')), IFNULL(p_Direccion, ''), IFNULL(p_Telefono, ''));
    INSERT INTO Sucursal (IDEntidad, ID, Descripcion, Codigo, Referencia, Direccion, Telefono)
    VALUES (e, 1, 'CASA CENTRAL', 'CC', '001', IFNULL(p_Direccion, ''), IFNULL(p_Telefono, ''));
    INSERT INTO Deposito (IDEntidad, ID, IDSucursal, Descripcion) VALUES (e, 1, 1, 'DEPOSITO PRINCIPAL');
    INSERT INTO Terminal (IDEntidad, ID, Descripcion, IDDeposito, CodigoActivacion)
    VALUES (e, 1, 'TERMINAL 1', 1, TRIM(IFNULL(p_CodigoTerminal, '')));
    INSERT INTO ConfiguracionesTPV (IDEntidad, IDSucursal, TelefonoTicket) VALUES (e, 1, IFNULL(p_Telefono, ''));
    INSERT INTO Perfil (IDEntidad, ID, Descripcion) VALUES (e, 1, 'ADMINISTRADOR'), (e, 2, 'CAJERO');
    INSERT INTO Usuario (IDEntidad, ID, Nombre, Usuario, Password, IDPerfil, Identificador)
    VALUES (e, 1, 'ADMINISTRADOR', 'admin', SHA2('12345', 256), 1, 'ADM');
    INSERT INTO Moneda (IDEntidad, ID, Descripcion, Referencia, Decimales, Multiplica, Divide) VALUES
      (e, 1, 'GUARANI', 'GS', 0, 1, 0), (e, 2, 'DOLAR', 'US$', 1, 1, 0);
    INSERT INTO Impuesto (IDEntidad, ID, Descripcion, Referencia, FactorDiscriminado, FactorImpuesto) VALUES
      (e, 1, 'IVA 10%', '10%', 1.1, 11), (e, 2, 'IVA 5%', '5%', 1.05, 21), (e, 3, 'EXENTO', 'EX', 1, 0);
    INSERT INTO Operacion (IDEntidad, ID, Descripcion, Codigo, FormName) VALUES
      (e, 1, 'VENTAS CLIENTES', 'FATCLI', 'frmVenta'), (e, 2, 'NOTA DE CREDITO', 'NCR', 'frmNotaCredito'),
      (e, 3, 'TICKET', 'TIC', 'frmTicket'), (e, 4, 'CAJA', 'CAJ', 'frmApertura'),
      (e, 5, 'MOVIMIENTO CAJA', 'MCJA', 'frmMovimientoCaja'), (e, 6, 'COMPRAS', 'COMP', 'frmCompra'),
      (e, 7, 'GASTO', 'GAS', 'frmGasto'), (e, 8, 'MOVIMIENTOS', 'MOV', 'frmMovimientoStock'),
      (e, 9, 'INVENTARIO', 'INV', 'frmInventario'), (e, 10, 'PAGOS POR RECIBO', 'REC', 'frmTicketRecibo'),
      (e, 11, 'PEDIDO', 'PED', 'frmPedido'), (e, 12, 'ORDENPAGO', 'OP', 'frmOrdenPago'),
      (e, 13, 'NOTACREDITOPROVEEDOR', 'NCRP', 'frmNotaCreditoProveedor');
    INSERT INTO TipoComprobante (IDEntidad, ID, Cliente, Proveedor, IDOperacion, Descripcion, Codigo, Resumen,
                                 ComprobanteTimbrado, LibroVenta, LibroCompra, Signo, Deposito, Restar, EsInterno) VALUES
      (e, 1, 1, 0, 1, 'FACTURA', 'FAT', 'VENTAS', 1, 1, 0, '+', 1, 1, 0),
      (e, 2, 1, 0, 2, 'NOTA DE CREDITO', 'NCR', 'NOTA CRED', 1, 1, 0, '-', 1, 0, 0),
      (e, 3, 1, 0, 3, 'TICKET', 'TIC', 'TICKET', 0, 0, 0, '+', 1, 1, 1),
      (e, 4, 0, 0, 4, 'CAJA', 'CAJ', 'CAJA', 0, 0, 0, '+', 0, 0, 1),
      (e, 5, 0, 0, 5, 'INGRESO DE CAJA', 'ING', 'INGRESO', 0, 0, 0, '+', 0, 0, 1),
      (e, 6, 0, 0, 5, 'EGRESO DE CAJA', 'EGR', 'EGRESO', 0, 0, 0, '-', 0, 0, 1),
      (e, 7, 0, 1, 6, 'FACTURA', 'FAC', 'COMPRAS', 1, 0, 1, '+', 1, 0, 0),
      (e, 8, 0, 1, 7, 'FACTURA', 'FAC', 'GASTOS', 1, 0, 1, '+', 0, 0, 0),
      (e, 9, 0, 0, 8, 'MOVIMIENTO', 'MOV', 'MOVIMIENTO', 0, 0, 0, '+', 1, 0, 1),
      (e, 10, 0, 0, 9, 'INVENTARIO', 'INV', 'INVENTARIO', 0, 0, 0, '+', 1, 0, 1),
      (e, 11, 1, 0, 10, 'RECIBO', 'REC', 'RECIBO', 0, 0, 0, '+', 0, 0, 0),
      (e, 12, 1, 0, 11, 'PEDIDO', 'PED', 'PEDIDO', 0, 0, 0, '+', 0, 0, 1),
      (e, 13, 0, 1, 12, 'ORDEN DE PAGO', 'OP', 'ORDEN PAGO', 0, 0, 0, '-', 0, 0, 1),
      (e, 14, 0, 1, 13, 'NOTA DE CREDITO', 'NCP', 'NOTA CRED PROV', 1, 0, 1, '-', 1, 1, 0);
    INSERT INTO TipoOperacion (IDEntidad, ID, IDOperacion, Descripcion, Entrada, Salida) VALUES
      (e, 1, 8, 'ENTRADA', 1, 0), (e, 2, 8, 'SALIDA', 0, 1), (e, 3, 8, 'TRANSFERENCIA', 1, 1);
    INSERT INTO Impresion (IDEntidad, IDImpresion, Descripcion, Observacion, Vista, VistaDetalle) VALUES
      (e, 1, 'FACTURA', 'Factura de venta: cabecera VVenta, lineas VDetalleVenta', 'VVenta', 'VDetalleVenta'),
      (e, 2, 'NOTA DE CREDITO', 'Nota de credito: cabecera VNotaCredito, lineas VDetalleNotaCredito', 'VNotaCredito', 'VDetalleNotaCredito'),
      (e, 3, 'RECIBO', 'Recibo de cobro: VRecibo', 'VRecibo', '');
    INSERT INTO Billete (IDEntidad, ID, Valor, Tipo, Color) VALUES
      (e, 1, 100000, 'BILLETE', -16744448), (e, 2, 50000, 'BILLETE', -5952982), (e, 3, 20000, 'BILLETE', -16776961),
      (e, 4, 10000, 'BILLETE', -65536), (e, 5, 5000, 'BILLETE', -23296), (e, 6, 2000, 'BILLETE', -7114533),
      (e, 7, 1000, 'MONEDA', -4144960), (e, 8, 500, 'MONEDA', -4144960), (e, 9, 100, 'MONEDA', -4144960),
      (e, 10, 50, 'MONEDA', -4144960);
    SET v_Procesado = 1, v_Mensaje = 'Entidad registrada!';
  END IF;
  SELECT v_Procesado AS Procesado, v_Mensaje AS Mensaje;
END $$

DELIMITER ;
