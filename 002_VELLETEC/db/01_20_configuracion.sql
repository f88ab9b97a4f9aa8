-- Settings: per-branch settings (vgConfiguracionesTPV), report list, bank notes,
-- promotions, collection platforms.

-- One row per branch (frmLogin keeps Rows(0) in vgConfiguracionesTPV; frmConfiguracion edits it).
CREATE TABLE ConfiguracionesTPV (
  IDEntidad INT NOT NULL,
  IDSucursal INT NOT NULL,
  HabilitarSugerenciasdeCodigodeBarras BIT(1) NOT NULL DEFAULT 1,
  HabilitarSugerenciaCliente BIT(1) NOT NULL DEFAULT 1,
  TelefonoTicket VARCHAR(100) NOT NULL DEFAULT '',
  HabilitarResolucionBaja BIT(1) NOT NULL DEFAULT 0,
  BusquedaProductoEnLinea BIT(1) NOT NULL DEFAULT 0,
  HabilitarVentaPorMitad BIT(1) NOT NULL DEFAULT 0,
  VentaPorMitadPrecioMaximo BIT(1) NOT NULL DEFAULT 0,
  HabilitarNotificacionCliente BIT(1) NOT NULL DEFAULT 0,
  NotificarCalificacionesMenoresA INT NOT NULL DEFAULT 3,
  BocaCobranza BIT(1) NOT NULL DEFAULT 0,
  Logo LONGBLOB NULL,
  TecladoPOS BIT(1) NOT NULL DEFAULT 0,
  ImprimirDatoEmpresaTicket BIT(1) NOT NULL DEFAULT 1,
  TicketControlarStock BIT(1) NOT NULL DEFAULT 0,
  PermitirTicketsinFactura BIT(1) NOT NULL DEFAULT 1,
  TicketCambiarPrecio BIT(1) NOT NULL DEFAULT 1,
  HabilitarFacturaCredito BIT(1) NOT NULL DEFAULT 1,
  HabilitarTicketCredito BIT(1) NOT NULL DEFAULT 1,
  ExijirVendedor BIT(1) NOT NULL DEFAULT 0,
  ExigirCelular BIT(1) NOT NULL DEFAULT 0,
  HabilitarDescuentos BIT(1) NOT NULL DEFAULT 1,
  HabilitarDevoluciones BIT(1) NOT NULL DEFAULT 1,
  ImpresionAutomaticaTicket BIT(1) NOT NULL DEFAULT 0,
  ImpresionAutomaticaFactura BIT(1) NOT NULL DEFAULT 0,
  ImpresionTicketPendiente BIT(1) NOT NULL DEFAULT 0,
  MostrarBilletesFormaPago BIT(1) NOT NULL DEFAULT 1,
  TicketExigirFacturaCierreCaja BIT(1) NOT NULL DEFAULT 0,
  GenerarTicketAutomaticamente BIT(1) NOT NULL DEFAULT 0,
  UtilizarMismaImpresora BIT(1) NOT NULL DEFAULT 1,
  UtilizarMismaImpresoraBar BIT(1) NOT NULL DEFAULT 1,
  ListaPredeterminada BIT(1) NOT NULL DEFAULT 0,
  ListaSeleccionada INT NULL,                          -- IDListaPrecio (the code tests IsDBNull)
  AgregarClientePorRuc BIT(1) NOT NULL DEFAULT 0,
  ImprimirSistema BIT(1) NOT NULL DEFAULT 1,
  MensajeTicket VARCHAR(500) NOT NULL DEFAULT 'Gracias por su preferencia',
  HabilitarMensajeTicket BIT(1) NOT NULL DEFAULT 1,
  BloquearTicketImpreso BIT(1) NOT NULL DEFAULT 0,
  CantidadesconDecimales BIT(1) NOT NULL DEFAULT 1,
  TicketCantidadDetalle INT NOT NULL DEFAULT 0,       -- 0: no limit of lines
  TicketMostrarCodigo BIT(1) NOT NULL DEFAULT 1,
  TicketMostrarCodigoBarra BIT(1) NOT NULL DEFAULT 0,
  TicketMostrarPersonal BIT(1) NOT NULL DEFAULT 0,
  TicketMostrarObservacion BIT(1) NOT NULL DEFAULT 1,
  TicketMostrarMascota BIT(1) NOT NULL DEFAULT 0,
  PrecisionBalanza INT NOT NULL DEFAULT 4,
  AgruparProductoIgual BIT(1) NOT NULL DEFAULT 1,
  MovimientoBloquearFecha BIT(1) NOT NULL DEFAULT 0,
  CompraGestionPrecio BIT(1) NOT NULL DEFAULT 0,
  CompraUltimoCosto BIT(1) NOT NULL DEFAULT 1,
  CompraCostoPromedio BIT(1) NOT NULL DEFAULT 0,
  KDSActivado BIT(1) NOT NULL DEFAULT 0,
  ReporteEnviarCierreCaja BIT(1) NOT NULL DEFAULT 0,
  ReporteEnviarAperturaCaja BIT(1) NOT NULL DEFAULT 0,
  ReporteAvisarSuperaImporte BIT(1) NOT NULL DEFAULT 0,
  ReporteLimiteImporteCaja DECIMAL(18,2) NOT NULL DEFAULT 0,
  ReporteEmail VARCHAR(200) NOT NULL DEFAULT '',
  DEURLBase VARCHAR(300) NOT NULL DEFAULT '',
  DEToken VARCHAR(300) NOT NULL DEFAULT '',
  ActividadEconomica VARCHAR(300) NOT NULL DEFAULT '',
  VentaImprimirDocumento BIT(1) NOT NULL DEFAULT 1,
  PRIMARY KEY (IDEntidad, IDSucursal)
);

CREATE VIEW VConfiguracionesTPV AS SELECT * FROM ConfiguracionesTPV;

-- The reports frmReporte lists (Reporte: the report control's type name); shared (IDEntidad 0).
CREATE TABLE ReporteTPV (
  IDEntidad INT NOT NULL DEFAULT 0,
  ID INT NOT NULL,
  Grupo VARCHAR(50) NOT NULL,
  Descripcion VARCHAR(100) NOT NULL,
  Reporte VARCHAR(100) NOT NULL,
  PRIMARY KEY (IDEntidad, ID)
);

INSERT INTO ReporteTPV (ID, Grupo, Descripcion, Reporte) VALUES
  (1, 'VENTAS', 'Listado de Ventas', 'ocxReporteListadoVenta'),
  (2, 'VENTAS', 'Ventas por Producto', 'ocxReporteVentaProducto'),
  (3, 'VENTAS', 'Ventas por Cliente', 'ocxReporteProductoCliente'),
  (4, 'VENTAS', 'Venta por Vendedor', 'ocxReporteVentaVendedor'),
  (5, 'VENTAS', 'Ventas por Usuario', 'ocxReporteVentaUsuario'),
  (6, 'VENTAS', 'Ventas por Personal', 'ocxReportePersonal'),
  (7, 'VENTAS', 'Ticket Detallado', 'ocxReporteTicketDetallado'),
  (8, 'VENTAS', 'Productos Mas y Menos Vendidos', 'ocxReporteProductosMasMenosVendidos'),
  (9, 'VENTAS', 'Delivery', 'ocxReporteDelivery'),
  (10, 'VENTAS', 'Historial de Mascotas', 'ocxReporteHistorialMascota'),
  (11, 'CAJA', 'Forma de Pago', 'ocxReporteFormaPago'),
  (12, 'CAJA', 'Resumen de Caja x Mes', 'ocxReporteResumenCaja'),
  (13, 'CLIENTES', 'Cuentas a Cobrar', 'ocxReporteListadoClienteSaldo'),
  (14, 'CLIENTES', 'Listado de Recibos', 'ocxReporteListadoRecibo'),
  (15, 'PRODUCTOS', 'Producto', 'ocxReporteProducto'),
  (16, 'PRODUCTOS', 'Lista de Precios', 'ocxListaPrecioProducto'),
  (17, 'PRODUCTOS', 'Existencia en Deposito', 'ocxReporteExistenciaDeposito'),
  (18, 'PRODUCTOS', 'Existencia Valorizada', 'ocxReporteExistenciaValorizada'),
  (19, 'PRODUCTOS', 'Extracto de Movimiento de Producto', 'ocxReporteExtractoProducto'),
  (20, 'PRODUCTOS', 'Movimientos de Stock', 'ocxReporteMovimientoStock'),
  (21, 'PRODUCTOS', 'Reposicion Sugerida', 'ocxReporteReposicionSugerida'),
  (22, 'COMPRAS', 'Compras', 'ocxReporteCompra'),
  (23, 'COMPRAS', 'Compras Vs Ventas', 'ocxReporteCompraVenta'),
  (24, 'FISCAL', 'Libro Venta', 'ocxReporteLibroVenta'),
  (25, 'FISCAL', 'Libro Compra', 'ocxReporteLibroCompra'),
  (26, 'FISCAL', 'RG 90 Registro Comprobantes de Ventas', 'ocxRG90Venta');

CREATE VIEW VReporteTPV AS SELECT IDEntidad, ID, Grupo, Descripcion, Reporte FROM ReporteTPV;

-- Bank notes and coins: payment buttons (ocxBilletes, Color is ARGB) and the cash count (VValoresTipo).
CREATE TABLE Billete (
  IDEntidad INT NOT NULL,
  ID INT NOT NULL,
  Valor DECIMAL(18,2) NOT NULL,
  Tipo VARCHAR(20) NOT NULL DEFAULT 'BILLETE',
  Color INT NOT NULL DEFAULT -1,
  PRIMARY KEY (IDEntidad, ID)
);

CREATE VIEW VBillete AS SELECT IDEntidad, ID, Valor, Tipo, Color FROM Billete WHERE Tipo = 'BILLETE';

-- Rows of an empty cash count (frmApertura / frmCierreCaja fill Cantidad and Total).
CREATE VIEW VValoresTipo AS
  SELECT IDEntidad, ID, Tipo, Valor, CONCAT(Tipo, ' ', FORMAT(Valor, 0, 'es_ES')) AS Descripcion,
         0 AS Cantidad, CAST(0 AS DECIMAL(18,2)) AS Total
  FROM Billete;

-- Promotions: the most a product may be discounted between two dates (CSistema.ObtenerDescuentoTactico*).
CREATE TABLE DetalleActividad (
  IDEntidad INT NOT NULL,
  IDActividad INT NOT NULL,
  IDProducto INT NOT NULL,
  Descripcion VARCHAR(200) NOT NULL DEFAULT '',
  Desde DATETIME NOT NULL,
  Hasta DATETIME NOT NULL,
  DescuentoMaximo DECIMAL(18,4) NOT NULL DEFAULT 0,
  PRIMARY KEY (IDEntidad, IDActividad, IDProducto)
);

-- The code filters this view both by ID and by IDProducto for a product, so ID is the product.
CREATE VIEW VDetalleActividad AS
  SELECT IDEntidad, IDActividad, IDProducto AS ID, IDProducto, Descripcion, Desde, Hasta, DescuentoMaximo
  FROM DetalleActividad;

-- Collection platforms (ocxPlataformaCobranzaSeleccion): a shared catalog and the ones an entity uses.
CREATE TABLE PlataformaCobranza (
  IDEntidad INT NOT NULL DEFAULT 0,
  IDPlataformaCobranza INT NOT NULL PRIMARY KEY,
  Descripcion VARCHAR(100) NOT NULL DEFAULT '',
  Imagen LONGBLOB NULL
);

CREATE TABLE PlataformaCobranzaEntidad (
  IDEntidad INT NOT NULL,
  IDPlataformaCobranza INT NOT NULL,
  PRIMARY KEY (IDEntidad, IDPlataformaCobranza)
);

DELIMITER $$

-- frmConfiguracion.Guardar (RPC): saves the branch's settings and the entity's trade name.
CREATE PROCEDURE SpConfiguracionesTPV(p_IDEntidad INT, p_IDSucursal INT, p_IDUsuario INT, p_IDTerminal INT,
  p_HabilitarSugerenciasdeCodigodeBarras TINYINT, p_HabilitarSugerenciaCliente TINYINT, p_TelefonoTicket VARCHAR(100),
  p_HabilitarResolucionBaja TINYINT, p_BusquedaProductoEnLinea TINYINT, p_HabilitarVentaPorMitad TINYINT,
  p_VentaPorMitadPrecioMaximo TINYINT, p_HabilitarNotificacionCliente TINYINT, p_NotificarCalificacionesMenoresA INT,
  p_BocaCobranza TINYINT, p_TecladoPOS TINYINT, p_ImprimirDatoEmpresaTicket TINYINT, p_TicketControlarStock TINYINT,
  p_PermitirTicketsinFactura TINYINT, p_TicketCambiarPrecio TINYINT, p_HabilitarFacturaCredito TINYINT,
  p_HabilitarTicketCredito TINYINT, p_ExijirVendedor TINYINT, p_ExigirCelular TINYINT, p_HabilitarDescuentos TINYINT,
  p_HabilitarDevoluciones TINYINT, p_ImpresionAutomaticaTicket TINYINT, p_ImpresionAutomaticaFactura TINYINT,
  p_ImpresionTicketPendiente TINYINT, p_MostrarBilletesFormaPago TINYINT, p_TicketExigirFacturaCierreCaja TINYINT,
  p_GenerarTicketAutomaticamente TINYINT, p_UtilizarMismaImpresora TINYINT, p_UtilizarMismaImpresoraBar TINYINT,
  p_ListaPredeterminada TINYINT, p_AgregarClientePorRuc TINYINT, p_ImprimirSistema TINYINT, p_MensajeTicket VARCHAR(500),
  p_HabilitarMensajeTicket TINYINT, p_BloquearTicketImpreso TINYINT, p_ListaSeleccionada INT,
  p_CantidadesconDecimales TINYINT, p_TicketCantidadDetalle INT, p_TicketMostrarCodigo TINYINT,
  p_TicketMostrarCodigoBarra TINYINT, p_TicketMostrarPersonal TINYINT, p_TicketMostrarObservacion TINYINT,
  p_TicketMostrarMascota TINYINT, p_PrecisionBalanza INT, p_AgruparProductoIgual TINYINT,
  p_MovimientoBloquearFecha TINYINT, p_CompraGestionPrecio TINYINT, p_CompraUltimoCosto TINYINT,
  p_CompraCostoPromedio TINYINT, p_KDSActivado TINYINT, p_ReporteEnviarCierreCaja TINYINT,
  p_ReporteEnviarAperturaCaja TINYINT, p_ReporteAvisarSuperaImporte TINYINT, p_ReporteLimiteImporteCaja DECIMAL(18,2),
  p_NombreFantasia VARCHAR(200), p_ReporteEmail VARCHAR(200), p_DEURLBase VARCHAR(300), p_DEToken VARCHAR(300),
  p_ActividadEconomica VARCHAR(300), INOUT p_Mensaje VARCHAR(200), INOUT p_Procesado VARCHAR(5))
BEGIN
  SET p_Procesado = 'False';
  IF NOT EXISTS (SELECT 1 FROM Sucursal WHERE IDEntidad = p_IDEntidad AND ID = p_IDSucursal) THEN
    SET p_Mensaje = 'La sucursal no existe!';
  ELSE
    INSERT IGNORE INTO ConfiguracionesTPV (IDEntidad, IDSucursal) VALUES (p_IDEntidad, p_IDSucursal);
    UPDATE ConfiguracionesTPV SET
      HabilitarSugerenciasdeCodigodeBarras = IFNULL(p_HabilitarSugerenciasdeCodigodeBarras, HabilitarSugerenciasdeCodigodeBarras),
      HabilitarSugerenciaCliente = IFNULL(p_HabilitarSugerenciaCliente, HabilitarSugerenciaCliente),
      TelefonoTicket = IFNULL(p_TelefonoTicket, TelefonoTicket),
      HabilitarResolucionBaja = IFNULL(p_HabilitarResolucionBaja, HabilitarResolucionBaja),
      BusquedaProductoEnLinea = IFNULL(p_BusquedaProductoEnLinea, BusquedaProductoEnLinea),
      HabilitarVentaPorMitad = IFNULL(p_HabilitarVentaPorMitad, HabilitarVentaPorMitad),
      VentaPorMitadPrecioMaximo = IFNULL(p_VentaPorMitadPrecioMaximo, VentaPorMitadPrecioMaximo),
      HabilitarNotificacionCliente = IFNULL(p_HabilitarNotificacionCliente, HabilitarNotificacionCliente),
      NotificarCalificacionesMenoresA = IFNULL(p_NotificarCalificacionesMenoresA, NotificarCalificacionesMenoresA),
      BocaCobranza = IFNULL(p_BocaCobranza, BocaCobranza),
      TecladoPOS = IFNULL(p_TecladoPOS, TecladoPOS),
      ImprimirDatoEmpresaTicket = IFNULL(p_ImprimirDatoEmpresaTicket, ImprimirDatoEmpresaTicket),
      TicketControlarStock = IFNULL(p_TicketControlarStock, TicketControlarStock),
      PermitirTicketsinFactura = IFNULL(p_PermitirTicketsinFactura, PermitirTicketsinFactura),
      TicketCambiarPrecio = IFNULL(p_TicketCambiarPrecio, TicketCambiarPrecio),
      HabilitarFacturaCredito = IFNULL(p_HabilitarFacturaCredito, HabilitarFacturaCredito),
      HabilitarTicketCredito = IFNULL(p_HabilitarTicketCredito, HabilitarTicketCredito),
      ExijirVendedor = IFNULL(p_ExijirVendedor, ExijirVendedor),
      ExigirCelular = IFNULL(p_ExigirCelular, ExigirCelular),
      HabilitarDescuentos = IFNULL(p_HabilitarDescuentos, HabilitarDescuentos),
      HabilitarDevoluciones = IFNULL(p_HabilitarDevoluciones, HabilitarDevoluciones),
      ImpresionAutomaticaTicket = IFNULL(p_ImpresionAutomaticaTicket, ImpresionAutomaticaTicket),
      ImpresionAutomaticaFactura = IFNULL(p_ImpresionAutomaticaFactura, ImpresionAutomaticaFactura),
      ImpresionTicketPendiente = IFNULL(p_ImpresionTicketPendiente, ImpresionTicketPendiente),
      MostrarBilletesFormaPago = IFNULL(p_MostrarBilletesFormaPago, MostrarBilletesFormaPago),
      TicketExigirFacturaCierreCaja = IFNULL(p_TicketExigirFacturaCierreCaja, TicketExigirFacturaCierreCaja),
      GenerarTicketAutomaticamente = IFNULL(p_GenerarTicketAutomaticamente, GenerarTicketAutomaticamente),
      UtilizarMismaImpresora = IFNULL(p_UtilizarMismaImpresora, UtilizarMismaImpresora),
      UtilizarMismaImpresoraBar = IFNULL(p_UtilizarMismaImpresoraBar, UtilizarMismaImpresoraBar),
      ListaPredeterminada = IFNULL(p_ListaPredeterminada, ListaPredeterminada),
      ListaSeleccionada = IFNULL(p_ListaSeleccionada, ListaSeleccionada),
      AgregarClientePorRuc = IFNULL(p_AgregarClientePorRuc, AgregarClientePorRuc),
      ImprimirSistema = IFNULL(p_ImprimirSistema, ImprimirSistema),
      MensajeTicket = IFNULL(p_MensajeTicket, MensajeTicket),
      HabilitarMensajeTicket = IFNULL(p_HabilitarMensajeTicket, HabilitarMensajeTicket),
      BloquearTicketImpreso = IFNULL(p_BloquearTicketImpreso, BloquearTicketImpreso),
      CantidadesconDecimales = IFNULL(p_CantidadesconDecimales, CantidadesconDecimales),
      TicketCantidadDetalle = IFNULL(p_TicketCantidadDetalle, TicketCantidadDetalle),
      TicketMostrarCodigo = IFNULL(p_TicketMostrarCodigo, TicketMostrarCodigo),
      TicketMostrarCodigoBarra = IFNULL(p_TicketMostrarCodigoBarra, TicketMostrarCodigoBarra),
      TicketMostrarPersonal = IFNULL(p_TicketMostrarPersonal, TicketMostrarPersonal),
      TicketMostrarObservacion = IFNULL(p_TicketMostrarObservacion, TicketMostrarObservacion),
      TicketMostrarMascota = IFNULL(p_TicketMostrarMascota, TicketMostrarMascota),
      PrecisionBalanza = IFNULL(p_PrecisionBalanza, PrecisionBalanza),
      AgruparProductoIgual = IFNULL(p_AgruparProductoIgual, AgruparProductoIgual),
      MovimientoBloquearFecha = IFNULL(p_MovimientoBloquearFecha, MovimientoBloquearFecha),
      CompraGestionPrecio = IFNULL(p_CompraGestionPrecio, CompraGestionPrecio),
      CompraUltimoCosto = IFNULL(p_CompraUltimoCosto, CompraUltimoCosto),
      CompraCostoPromedio = IFNULL(p_CompraCostoPromedio, CompraCostoPromedio),
      KDSActivado = IFNULL(p_KDSActivado, KDSActivado),
      ReporteEnviarCierreCaja = IFNULL(p_ReporteEnviarCierreCaja, ReporteEnviarCierreCaja),
      ReporteEnviarAperturaCaja = IFNULL(p_ReporteEnviarAperturaCaja, ReporteEnviarAperturaCaja),
      ReporteAvisarSuperaImporte = IFNULL(p_ReporteAvisarSuperaImporte, ReporteAvisarSuperaImporte),
      ReporteLimiteImporteCaja = IFNULL(p_ReporteLimiteImporteCaja, ReporteLimiteImporteCaja),
      ReporteEmail = IFNULL(p_ReporteEmail, ReporteEmail),
      DEURLBase = IFNULL(p_DEURLBase, DEURLBase),
      DEToken = IFNULL(p_DEToken, DEToken),
      ActividadEconomica = IFNULL(p_ActividadEconomica, ActividadEconomica)
    WHERE IDEntidad = p_IDEntidad AND IDSucursal = p_IDSucursal;
    UPDATE Entidad SET NombreFantasia = IFNULL(NULLIF(TRIM(p_NombreFantasia), ''), NombreFantasia) WHERE IDEntidad = p_IDEntidad;
    SET p_Procesado = 'True', p_Mensaje = 'Configuracion guardada!';
  END IF;
END $$

-- ocxBillete: changes a note's colour (UPD); INS and DEL for completeness of the ABM.
CREATE PROCEDURE SpBillete(p_IDEntidad INT, p_ID INT, p_Valor DECIMAL(18,2), p_Color INT, p_Operacion VARCHAR(50),
  p_IDUsuario INT, p_IDTerminal INT)
BEGIN
  DECLARE v_Procesado BIT(1) DEFAULT 0;
  DECLARE v_Mensaje VARCHAR(200);
  DECLARE v_Op VARCHAR(50) DEFAULT UPPER(TRIM(IFNULL(p_Operacion, '')));
  IF v_Op IN ('UPD', 'DEL') AND NOT EXISTS (SELECT 1 FROM Billete WHERE IDEntidad = p_IDEntidad AND ID = p_ID) THEN
    SET v_Mensaje = 'El registro no existe!';
  ELSEIF v_Op = 'UPD' THEN
    UPDATE Billete SET Valor = IFNULL(p_Valor, Valor), Color = IFNULL(p_Color, Color) WHERE IDEntidad = p_IDEntidad AND ID = p_ID;
    SET v_Procesado = 1, v_Mensaje = 'Registro guardado!';
  ELSEIF v_Op = 'DEL' THEN
    DELETE FROM Billete WHERE IDEntidad = p_IDEntidad AND ID = p_ID;
    SET v_Procesado = 1, v_Mensaje = 'Registro eliminado!';
  ELSEIF v_Op = 'INS' AND IFNULL(p_Valor, 0) > 0 THEN
    SET p_ID = (SELECT IFNULL(MAX(ID), 0) + 1 FROM Billete WHERE IDEntidad = p_IDEntidad);
    INSERT INTO Billete (IDEntidad, ID, Valor, Color) VALUES (p_IDEntidad, p_ID, p_Valor, IFNULL(p_Color, -1));
    SET v_Procesado = 1, v_Mensaje = 'Registro guardado!';
  ELSE
    SET v_Mensaje = 'Operacion no valida!';
  END IF;
  SELECT v_Procesado AS Procesado, v_Mensaje AS Mensaje, p_ID AS ID;
END $$

DELIMITER ;
