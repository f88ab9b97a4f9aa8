-- Sales, tickets: the sale screen's document. A ticket belongs to an open register
-- (IDTransaccionCaja), starts with the default customer and his price list, and its lines
-- (DetalleTicket) keep quantity, unit price with tax included, unit discount, tax and unit cost;
-- the totals are computed in VDetalleTicket (tax included: TotalImpuesto = Total / FactorImpuesto).
-- States (FTicketEstado, VTicket.Estado): Pendiente -> Cancelado (charged, SpTicketCobrar) or
-- Credito (on account, SpTicketCredito) or Presupuesto (quote) -> Facturado (SpTicket FACTURAR
-- made its sale) / Anulado. Only Pendiente and Presupuesto tickets take line changes. Stock
-- leaves the ticket's depot when it is charged or put on credit (02_20_existencia.sql's SpExistenciaMover,
-- operation 'VENTA'); annulling the ticket puts it back (SpExistenciaRevertir).
-- VTicket and VTicketDelivery read the sale's number and are in 03_70_venta.sql.

CREATE TABLE Ticket (
  IDTransaccion INT NOT NULL PRIMARY KEY,
  IDEntidad INT NOT NULL,
  Numero INT NOT NULL,
  Orden INT NOT NULL DEFAULT 1,                -- order number within its register (kitchen)
  IDTransaccionCaja INT NOT NULL,
  IDSucursal INT NOT NULL,
  IDDeposito INT NOT NULL,
  IDTerminal INT NULL,
  IDUsuario INT NULL,
  Fecha DATETIME NOT NULL,
  IDCliente INT NOT NULL,
  IDListaPrecio INT NULL,
  IDVendedor INT NULL,
  IDMesa INT NULL,
  IDDelivery INT NULL,
  Pickup BIT(1) NOT NULL DEFAULT 0,
  DireccionDelivery VARCHAR(200) NOT NULL DEFAULT '',
  TelefonoDelivery VARCHAR(100) NOT NULL DEFAULT '',
  ComentarioDelivery VARCHAR(500) NOT NULL DEFAULT '',
  IDProductoDelivery INT NULL,                 -- the delivery service line's product
  Observacion VARCHAR(500) NOT NULL DEFAULT '',
  Cancelado BIT(1) NOT NULL DEFAULT 0,         -- charged
  Cerrado BIT(1) NOT NULL DEFAULT 0,           -- charged or on credit: no more changes
  Credito BIT(1) NOT NULL DEFAULT 0,
  Presupuesto BIT(1) NOT NULL DEFAULT 0,
  Facturado BIT(1) NOT NULL DEFAULT 0,         -- its sale (IDTransaccionVenta) stands
  Anulado BIT(1) NOT NULL DEFAULT 0,
  FechaCobro DATETIME NULL,
  IDTransaccionVenta INT NULL,
  TotalDescuento DECIMAL(18,2) NOT NULL DEFAULT 0,
  Saldo DECIMAL(18,2) NOT NULL DEFAULT 0,      -- what a credit ticket still owes
  FechaUltimoPago DATETIME NULL,
  FechaAnulado DATETIME NULL,
  IDUsuarioAnulado INT NULL,
  ObservacionAnulacion VARCHAR(500) NOT NULL DEFAULT '',
  KDSEstado INT NOT NULL DEFAULT 0,            -- kitchen order: 0 none, 1 pendiente .. 5 entregado (ocxComanda)
  KDSHoraEntrada DATETIME NULL,
  KDSHoraInicio DATETIME NULL,
  KEY (IDEntidad, Numero),
  KEY (IDTransaccionCaja),
  KEY (IDTransaccionVenta)
);

CREATE TABLE DetalleTicket (
  IDEntidad INT NOT NULL,
  IDTransaccion INT NOT NULL,
  ID INT NOT NULL,
  IDProducto INT NOT NULL,
  Cantidad DECIMAL(18,3) NOT NULL DEFAULT 0,   -- < 0: a returned product
  PrecioUnitario DECIMAL(18,2) NOT NULL DEFAULT 0,
  PorcentajeDescuento DECIMAL(18,4) NOT NULL DEFAULT 0,
  DescuentoUnitario DECIMAL(18,2) NOT NULL DEFAULT 0,
  IDImpuesto INT NOT NULL DEFAULT 1,
  CostoUnitario DECIMAL(18,2) NOT NULL DEFAULT 0,
  Observacion VARCHAR(500) NOT NULL DEFAULT '',
  IDPersonal INT NULL,
  IDMascota INT NULL,
  IDGuarnicion INT NULL,
  Impresos DECIMAL(18,3) NOT NULL DEFAULT 0,   -- units already sent to the kitchen / bar
  Fecha DATETIME NOT NULL DEFAULT CURRENT_TIMESTAMP,
  PRIMARY KEY (IDTransaccion, ID),
  KEY (IDEntidad, IDProducto)
);

-- Products returned on a ticket (frmDevolucion): what SpDevolucionProducto checks a return against.
CREATE TABLE TicketDevolucion (
  ID INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  IDEntidad INT NOT NULL,
  IDTransaccionTicket INT NOT NULL,            -- the ticket that takes the product back
  IDTransaccionTicketDevolucion INT NOT NULL,  -- the ticket that sold it
  IDProducto INT NOT NULL,
  Cantidad DECIMAL(18,3) NOT NULL,
  IDUsuario INT NULL,
  Fecha DATETIME NOT NULL DEFAULT CURRENT_TIMESTAMP,
  KEY (IDTransaccionTicketDevolucion, IDProducto)
);

-- Bills of collection platforms paid at the register with a ticket (frmBocaCobranza; written by 04_10_caja_ticket.sql's
-- SpBocaCobranza, read by VTicket's BocaCobranza / BocaCobranzaTotal).
CREATE TABLE BocaCobranza (
  IDEntidad INT NOT NULL,
  ID INT NOT NULL,
  IDTransaccionTicket INT NOT NULL,
  IDTransaccionCaja INT NOT NULL,
  IDPlataformaCobranza INT NOT NULL,
  Referencia VARCHAR(100) NOT NULL DEFAULT '',
  Importe DECIMAL(18,2) NOT NULL DEFAULT 0,
  IDUsuario INT NULL,
  IDTerminal INT NULL,
  Fecha DATETIME NOT NULL DEFAULT CURRENT_TIMESTAMP,
  PRIMARY KEY (IDEntidad, ID),
  KEY (IDTransaccionTicket)
);

DELIMITER $$

CREATE FUNCTION FTicketEstado(p_Anulado INT, p_Facturado INT, p_Credito INT, p_Cancelado INT, p_Presupuesto INT)
  RETURNS VARCHAR(20) DETERMINISTIC
  RETURN IF(p_Anulado = 1, 'Anulado', IF(p_Facturado = 1, 'Facturado', IF(p_Credito = 1, 'Credito',
         IF(p_Cancelado = 1, 'Cancelado', IF(p_Presupuesto = 1, 'Presupuesto', 'Pendiente'))))) $$

-- The list a ticket of this customer takes: the customer's, else the branch's (ListaPredeterminada /
-- ListaSeleccionada), else the default list, else the first active one.
CREATE FUNCTION FListaPrecioTicket(p_IDEntidad INT, p_IDSucursal INT, p_IDCliente INT) RETURNS INT NOT DETERMINISTIC READS SQL DATA
  RETURN COALESCE((SELECT IDListaPrecio FROM Cliente WHERE IDEntidad = p_IDEntidad AND ID = p_IDCliente),
                  (SELECT ListaSeleccionada FROM ConfiguracionesTPV WHERE IDEntidad = p_IDEntidad AND IDSucursal = p_IDSucursal
                   AND ListaPredeterminada = 1),
                  (SELECT MIN(ID) FROM ListaPrecio WHERE IDEntidad = p_IDEntidad AND Predeterminado = 1 AND Estado = 1),
                  (SELECT MIN(ID) FROM ListaPrecio WHERE IDEntidad = p_IDEntidad AND Estado = 1)) $$

-- Units of a product a ticket may still take (stock of its depot less what its other lines hold),
-- NULL when nothing limits it (TicketControlarStock off, or a product without stock control).
CREATE FUNCTION FTicketStockDisponible(p_IDTransaccion INT, p_IDProducto INT, p_IDLinea INT) RETURNS DECIMAL(18,3)
  NOT DETERMINISTIC READS SQL DATA
BEGIN
  DECLARE e, s, d INT;
  SELECT IDEntidad, IDSucursal, IDDeposito INTO e, s, d FROM Ticket WHERE IDTransaccion = p_IDTransaccion;
  IF IFNULL((SELECT TicketControlarStock FROM ConfiguracionesTPV WHERE IDEntidad = e AND IDSucursal = s), 0) = 0
     OR IFNULL((SELECT ControlarExistencia FROM Producto WHERE IDEntidad = e AND ID = p_IDProducto), 0) = 0 THEN
    RETURN NULL;
  END IF;
  RETURN FExistenciaProducto(e, p_IDProducto, d) - IFNULL((SELECT SUM(Cantidad) FROM DetalleTicket WHERE IDTransaccion = p_IDTransaccion
         AND IDProducto = p_IDProducto AND ID <> IFNULL(p_IDLinea, 0)), 0);
END $$

-- frmPedido (and any document): True while the document may take one more line (TicketCantidadDetalle
-- of its branch, 0 = no limit).
CREATE FUNCTION FCantidadDetalleTicket(p_IDTransaccion INT) RETURNS BIT(1) NOT DETERMINISTIC READS SQL DATA
BEGIN
  DECLARE v_Limite INT;
  SET v_Limite = (SELECT C.TicketCantidadDetalle FROM Transaccion X
                  JOIN ConfiguracionesTPV C ON C.IDEntidad = X.IDEntidad AND C.IDSucursal = X.IDSucursal
                  WHERE X.IDTransaccion = p_IDTransaccion);
  RETURN IFNULL(v_Limite, 0) = 0
      OR (SELECT COUNT(*) FROM DetalleTicket WHERE IDTransaccion = p_IDTransaccion)
       + (SELECT COUNT(*) FROM DetallePedido WHERE IDTransaccion = p_IDTransaccion) < v_Limite;
END $$

DELIMITER ;

CREATE VIEW VDetalleTicket AS
  SELECT D.IDEntidad, D.IDTransaccion, D.ID, T.Numero, T.IDTransaccionCaja, D.IDProducto, P.Referencia, P.Referencia AS Codigo,
         P.CodigoBarra, P.Descripcion, P.DescripcionTPV, P.Descripcion AS Producto, D.Observacion, T.Observacion AS ObservacionTicket,
         D.Cantidad, D.PrecioUnitario, D.PorcentajeDescuento, D.DescuentoUnitario, D.IDImpuesto, I.Descripcion AS Impuesto,
         I.Referencia AS `Ref Imp`,
         ROUND(D.Cantidad * D.PrecioUnitario, 2) AS TotalBruto, ROUND(D.Cantidad * D.PrecioUnitario, 2) AS TotalSinDescuento,
         ROUND(D.Cantidad * D.DescuentoUnitario, 2) AS TotalDescuento,
         ROUND(D.Cantidad * (D.PrecioUnitario - D.DescuentoUnitario), 2) AS Total,
         ROUND(IF(I.FactorImpuesto > 0, D.Cantidad * (D.PrecioUnitario - D.DescuentoUnitario) / I.FactorImpuesto, 0), 2) AS TotalImpuesto,
         ROUND(D.Cantidad * (D.PrecioUnitario - D.DescuentoUnitario), 2)
           - ROUND(IF(I.FactorImpuesto > 0, D.Cantidad * (D.PrecioUnitario - D.DescuentoUnitario) / I.FactorImpuesto, 0), 2) AS TotalDiscriminado,
         D.CostoUnitario, D.CostoUnitario AS `Costo Uni.`, ROUND(D.Cantidad * D.CostoUnitario, 2) AS TotalCosto,
         ROUND(D.Cantidad * (D.PrecioUnitario - D.DescuentoUnitario), 2)
           - ROUND(IF(I.FactorImpuesto > 0, D.Cantidad * (D.PrecioUnitario - D.DescuentoUnitario) / I.FactorImpuesto, 0), 2)
           - ROUND(D.Cantidad * D.CostoUnitario, 2) AS Utilidad,
         P.Kilo, P.MandarCocina, P.MandarBar, D.Impresos, D.Cantidad - D.Impresos AS ImpresosPendientes,
         D.IDPersonal, IFNULL(PE.Nombres, '') AS Personal, D.IDMascota, IFNULL(M.Nombre, '') AS Mascota,
         D.IDGuarnicion, IFNULL(G.Descripcion, '') AS Guarnicion, 0 AS Sugerido,
         T.Fecha, T.Fecha AS FechaEmision, DATE_FORMAT(T.Fecha, '%H:%i:%s') AS Hora,
         CONCAT('TICKET ', T.Numero, ' - ', DATE_FORMAT(T.Fecha, '%d/%m/%Y %H:%i'), ' - ', C.RazonSocial) AS Grupo,
         T.IDCliente, C.RazonSocial AS Cliente, C.RazonSocial, IFNULL(TC.Descripcion, '') AS TipoCliente,
         IFNULL(L.Descripcion, '') AS ListaPrecio, T.IDVendedor, IFNULL(V.Nombres, '') AS Vendedor, IFNULL(U.Usuario, '') AS Usuario,
         T.IDSucursal, T.IDDeposito, T.IDTerminal, P.IDTipoProducto, P.IDLinea, P.IDSubLinea, T.Anulado,
         FTicketEstado(T.Anulado, T.Facturado, T.Credito, T.Cancelado, T.Presupuesto) AS Estado
  FROM DetalleTicket D
  JOIN Ticket T ON T.IDTransaccion = D.IDTransaccion
  JOIN Producto P ON P.IDEntidad = D.IDEntidad AND P.ID = D.IDProducto
  LEFT JOIN Impuesto I ON I.IDEntidad = D.IDEntidad AND I.ID = D.IDImpuesto
  LEFT JOIN Cliente C ON C.IDEntidad = T.IDEntidad AND C.ID = T.IDCliente
  LEFT JOIN TipoCliente TC ON TC.IDEntidad = C.IDEntidad AND TC.ID = C.IDTipoCliente
  LEFT JOIN ListaPrecio L ON L.IDEntidad = T.IDEntidad AND L.ID = T.IDListaPrecio
  LEFT JOIN Vendedor V ON V.IDEntidad = T.IDEntidad AND V.ID = T.IDVendedor
  LEFT JOIN Usuario U ON U.IDEntidad = T.IDEntidad AND U.ID = T.IDUsuario
  LEFT JOIN Personal PE ON PE.IDEntidad = D.IDEntidad AND PE.ID = D.IDPersonal
  LEFT JOIN Mascota M ON M.IDEntidad = D.IDEntidad AND M.IDMascota = D.IDMascota
  LEFT JOIN Guarnicion G ON G.IDEntidad = D.IDEntidad AND G.IDGuarnicion = D.IDGuarnicion;

-- Open tickets (pending or quote) sitting at a table.
CREATE VIEW VTicketMesa AS
  SELECT T.IDEntidad, T.IDTransaccion, T.IDMesa, T.Numero, T.Numero AS Ticket, T.Fecha, M.Numero AS NumeroMesa,
         CONCAT('MESA ', M.Numero) AS Mesa, CONCAT(IFNULL(S.Descripcion, ''), ' - MESA ', M.Numero) AS SalonMesa,
         IFNULL(S.Descripcion, '') AS Salon,
         IFNULL((SELECT SUM(D.Total) FROM VDetalleTicket D WHERE D.IDTransaccion = T.IDTransaccion), 0) AS Total
  FROM Ticket T
  JOIN Mesa M ON M.IDEntidad = T.IDEntidad AND M.IDMesa = T.IDMesa
  LEFT JOIN Salon S ON S.IDEntidad = M.IDEntidad AND S.IDSalon = M.IDSalon
  WHERE T.Anulado = 0 AND T.Cerrado = 0 AND T.Facturado = 0;

DELIMITER $$

-- A new ticket of an open register (SpTicketGenerar, SpTicket INS).
CREATE PROCEDURE SpTicketNuevo(p_IDEntidad INT, p_IDTransaccionCaja INT, p_IDSucursal INT, p_IDDeposito INT,
  p_IDTerminal INT, p_IDUsuario INT, p_IDOperacion INT, OUT p_IDTransaccion INT, OUT p_Mensaje VARCHAR(200))
BEGIN
  DECLARE v_Cliente, v_Numero, v_Orden INT;
  SET p_IDTransaccion = NULL, p_Mensaje = NULL;
  IF NOT EXISTS (SELECT 1 FROM Caja WHERE IDEntidad = p_IDEntidad AND IDTransaccion = p_IDTransaccionCaja AND Cerrado = 0) THEN
    SET p_Mensaje = 'La caja no esta abierta!';
  ELSE
    SET p_IDSucursal = IFNULL(NULLIF(p_IDSucursal, 0), (SELECT IDSucursal FROM Caja WHERE IDTransaccion = p_IDTransaccionCaja)),
        p_IDDeposito = IFNULL(NULLIF(p_IDDeposito, 0), (SELECT IDDeposito FROM Caja WHERE IDTransaccion = p_IDTransaccionCaja)),
        p_IDTerminal = IFNULL(NULLIF(p_IDTerminal, 0), (SELECT IDTerminal FROM Caja WHERE IDTransaccion = p_IDTransaccionCaja)),
        p_IDOperacion = IFNULL(NULLIF(p_IDOperacion, 0), (SELECT MIN(ID) FROM Operacion WHERE IDEntidad = p_IDEntidad AND Codigo = 'TIC'));
    SET v_Cliente = IFNULL((SELECT MIN(ID) FROM Cliente WHERE IDEntidad = p_IDEntidad AND Predeterminado = 1),
                    IFNULL((SELECT MIN(ID) FROM Cliente WHERE IDEntidad = p_IDEntidad), 0));
    SET v_Numero = (SELECT IFNULL(MAX(Numero), 0) + 1 FROM Ticket WHERE IDEntidad = p_IDEntidad);
    SET v_Orden = (SELECT COUNT(*) + 1 FROM Ticket WHERE IDTransaccionCaja = p_IDTransaccionCaja);
    INSERT INTO Transaccion (IDEntidad, IDOperacion, IDUsuario, IDSucursal, IDDeposito, IDTerminal)
    VALUES (p_IDEntidad, p_IDOperacion, p_IDUsuario, p_IDSucursal, p_IDDeposito, p_IDTerminal);
    SET p_IDTransaccion = LAST_INSERT_ID();
    INSERT INTO Ticket (IDTransaccion, IDEntidad, Numero, Orden, IDTransaccionCaja, IDSucursal, IDDeposito, IDTerminal, IDUsuario,
                        Fecha, IDCliente, IDListaPrecio)
    VALUES (p_IDTransaccion, p_IDEntidad, v_Numero, v_Orden, p_IDTransaccionCaja, p_IDSucursal, p_IDDeposito, p_IDTerminal,
            p_IDUsuario, NOW(), v_Cliente, FListaPrecioTicket(p_IDEntidad, p_IDSucursal, v_Cliente));
  END IF;
END $$

-- The lines of a pending ticket take the prices of its (new) price list where the list has one.
CREATE PROCEDURE SpTicketPrecios(p_IDTransaccion INT)
BEGIN
  UPDATE DetalleTicket D
  JOIN Ticket T ON T.IDTransaccion = D.IDTransaccion
  JOIN ProductoListaPrecio PLP ON PLP.IDEntidad = D.IDEntidad AND PLP.IDProducto = D.IDProducto
   AND PLP.IDListaPrecio = T.IDListaPrecio AND PLP.Precio > 0
  SET D.PrecioUnitario = PLP.Precio, D.DescuentoUnitario = ROUND(PLP.Precio * D.PorcentajeDescuento / 100, 2)
  WHERE D.IDTransaccion = p_IDTransaccion AND D.PrecioUnitario > 0 AND T.Cerrado = 0 AND T.Anulado = 0;
END $$

-- Stock leaves the ticket's depot (products that control stock); a returned line (< 0) comes back.
CREATE PROCEDURE SpTicketMoverStock(p_IDTransaccion INT)
BEGIN
  DECLARE v_ID INT;
  SET v_ID = (SELECT MIN(ID) FROM DetalleTicket WHERE IDTransaccion = p_IDTransaccion);
  WHILE v_ID IS NOT NULL DO
    IF EXISTS (SELECT 1 FROM DetalleTicket D JOIN Producto P ON P.IDEntidad = D.IDEntidad AND P.ID = D.IDProducto
               WHERE D.IDTransaccion = p_IDTransaccion AND D.ID = v_ID AND P.ControlarExistencia = 1) THEN
      CALL SpExistenciaMover(
        (SELECT IDEntidad FROM Ticket WHERE IDTransaccion = p_IDTransaccion), p_IDTransaccion,
        (SELECT IDDeposito FROM Ticket WHERE IDTransaccion = p_IDTransaccion),
        (SELECT IDProducto FROM DetalleTicket WHERE IDTransaccion = p_IDTransaccion AND ID = v_ID),
        -(SELECT Cantidad FROM DetalleTicket WHERE IDTransaccion = p_IDTransaccion AND ID = v_ID), 'VENTA',
        (SELECT CONCAT('TICKET ', Numero) FROM Ticket WHERE IDTransaccion = p_IDTransaccion),
        (SELECT CostoUnitario FROM DetalleTicket WHERE IDTransaccion = p_IDTransaccion AND ID = v_ID),
        (SELECT PrecioUnitario - DescuentoUnitario FROM DetalleTicket WHERE IDTransaccion = p_IDTransaccion AND ID = v_ID), NOW());
    END IF;
    SET v_ID = (SELECT MIN(ID) FROM DetalleTicket WHERE IDTransaccion = p_IDTransaccion AND ID > v_ID);
  END WHILE;
END $$

-- Annuls a ticket that is not invoiced: stock back, its payments annulled, off its table.
CREATE PROCEDURE SpTicketAnularTicket(p_IDEntidad INT, p_IDTransaccion INT, p_Observacion VARCHAR(500), p_IDUsuario INT,
  OUT p_Mensaje VARCHAR(200))
BEGIN
  DECLARE v_Estado VARCHAR(20);
  SET p_Mensaje = NULL;
  SET v_Estado = (SELECT FTicketEstado(Anulado, Facturado, Credito, Cancelado, Presupuesto) FROM Ticket
                  WHERE IDEntidad = p_IDEntidad AND IDTransaccion = p_IDTransaccion);
  IF v_Estado IS NULL THEN
    SET p_Mensaje = 'El ticket no existe!';
  ELSEIF v_Estado = 'Anulado' THEN
    SET p_Mensaje = 'El ticket ya esta anulado!';
  ELSEIF v_Estado = 'Facturado' THEN
    SET p_Mensaje = 'El ticket esta facturado, anule primero la factura!';
  ELSEIF EXISTS (SELECT 1 FROM ReciboTicket RT JOIN Recibo R ON R.IDTransaccion = RT.IDTransaccionRecibo
                 WHERE RT.IDTransaccionTicket = p_IDTransaccion AND R.Anulado = 0) THEN
    SET p_Mensaje = 'El ticket tiene cobros por recibo, anule primero el recibo!';
  ELSE
    CALL SpExistenciaRevertir(p_IDEntidad, p_IDTransaccion);
    UPDATE FormaPago SET Anulado = 1 WHERE IDTransaccion = p_IDTransaccion;
    UPDATE Ticket SET Anulado = 1, FechaAnulado = NOW(), IDUsuarioAnulado = p_IDUsuario, IDMesa = NULL, Saldo = 0,
           ObservacionAnulacion = IFNULL(p_Observacion, '')
     WHERE IDTransaccion = p_IDTransaccion;
  END IF;
END $$

-- ocxTicket.Generar / frmTicketPresupuesto: a new ticket of the register (at table @IDMesa, if given);
-- returns its IDTransaccion.
CREATE PROCEDURE SpTicketGenerar(p_IDEntidad INT, p_IDSucursalOperacion INT, p_IDTransaccionCaja INT,
  p_IDDepositoOperacion INT, p_IDOperacion INT, p_IDUsuario INT, p_IDSucursal INT, p_IDDeposito INT, p_IDTerminal INT,
  p_IDMesa INT)
BEGIN
  DECLARE v_ID INT;
  DECLARE v_Mensaje VARCHAR(200);
  CALL SpTicketNuevo(p_IDEntidad, p_IDTransaccionCaja, IFNULL(p_IDSucursalOperacion, p_IDSucursal),
                     IFNULL(p_IDDepositoOperacion, p_IDDeposito), p_IDTerminal, p_IDUsuario, p_IDOperacion, v_ID, v_Mensaje);
  UPDATE Ticket SET IDMesa = NULLIF(p_IDMesa, 0) WHERE IDTransaccion = v_ID;
  SELECT FBit(v_ID IS NOT NULL) AS Procesado, IFNULL(v_Mensaje, 'Ticket generado') AS Mensaje, IFNULL(v_ID, 0) AS IDTransaccion;
END $$

-- The ticket's operations: INS (a new ticket), OBSERVACION, LISTAPRECIO, FACTURAR (its sale, from
-- frmTicketVenta), FACTURARVARIOS (a sale with no ticket yet) and FACTURARVARIOSDETALLE (a ticket
-- added to that sale as one line per tax, described by @DetalleVenta), ANULAR, CAMBIAR (the ticket to
-- table @IDMesa) and UNIR (the ticket's lines into the open ticket of table @IDMesa; it leaves its table).
CREATE PROCEDURE SpTicket(p_IDEntidad INT, p_IDTransaccion INT, p_IDTransaccionCaja INT, p_Operacion VARCHAR(50),
  p_Observacion VARCHAR(500), p_IDOperacion INT, p_IDUsuario INT, p_IDSucursal INT, p_IDDeposito INT, p_IDTerminal INT,
  p_IDTransaccionVenta INT, p_DetalleVenta VARCHAR(500), p_IDCliente INT, p_IDPuntoExpedicion INT, p_NroComprobante INT,
  p_Telefono VARCHAR(100), p_Direccion VARCHAR(200), p_Email VARCHAR(200), p_FechaVencimiento DATETIME, p_Credito TINYINT,
  p_IDMonedaSistema INT, p_Cotizacion DECIMAL(18,4), p_IDSucursalOperacion INT, p_IDDepositoOperacion INT,
  p_IDListaPrecio INT, p_IDMesa INT)
BEGIN
  DECLARE v_Procesado BIT(1) DEFAULT 0;
  DECLARE v_Mensaje VARCHAR(200);
  DECLARE v_Op VARCHAR(50) DEFAULT UPPER(TRIM(IFNULL(p_Operacion, '')));
  DECLARE v_Estado VARCHAR(20);
  DECLARE v_Venta INT DEFAULT NULL;
  DECLARE v_Destino, v_Lineas INT;
  DECLARE v_Credito TINYINT;
  SET v_Estado = (SELECT FTicketEstado(Anulado, Facturado, Credito, Cancelado, Presupuesto) FROM Ticket
                  WHERE IDEntidad = p_IDEntidad AND IDTransaccion = p_IDTransaccion);
  body: BEGIN
    IF v_Op = 'INS' THEN
      CALL SpTicketNuevo(p_IDEntidad, p_IDTransaccionCaja, IFNULL(p_IDSucursalOperacion, p_IDSucursal),
                         IFNULL(p_IDDepositoOperacion, p_IDDeposito), p_IDTerminal, p_IDUsuario, p_IDOperacion, p_IDTransaccion, v_Mensaje);
      IF p_IDTransaccion IS NULL THEN LEAVE body; END IF;
      SET v_Procesado = 1, v_Mensaje = 'Ticket generado'; LEAVE body;
    END IF;
    IF v_Op = 'FACTURARVARIOS' AND IFNULL(p_IDTransaccion, 0) = 0 THEN
      CALL SpVentaCrear(p_IDEntidad, NULL, p_IDCliente, p_IDPuntoExpedicion, p_NroComprobante, p_Telefono, p_Direccion,
                        p_Email, p_FechaVencimiento, IFNULL(p_Credito, 0), p_IDMonedaSistema, p_Cotizacion, p_IDTransaccionCaja,
                        p_IDUsuario, p_IDSucursal, p_IDDeposito, p_IDTerminal, v_Venta, v_Mensaje);
      IF v_Venta IS NULL THEN LEAVE body; END IF;
      SET v_Procesado = 1, v_Mensaje = 'Factura generada'; LEAVE body;
    END IF;
    IF v_Estado IS NULL THEN SET v_Mensaje = 'El ticket no existe!'; LEAVE body; END IF;
    IF v_Op = 'OBSERVACION' THEN
      UPDATE Ticket SET Observacion = IFNULL(p_Observacion, '') WHERE IDTransaccion = p_IDTransaccion;
    ELSEIF v_Op = 'LISTAPRECIO' THEN
      IF v_Estado NOT IN ('Pendiente', 'Presupuesto') THEN SET v_Mensaje = 'El ticket ya no puede modificarse!'; LEAVE body; END IF;
      IF NOT EXISTS (SELECT 1 FROM ListaPrecio WHERE IDEntidad = p_IDEntidad AND ID = p_IDListaPrecio) THEN
        SET v_Mensaje = 'Seleccione una lista de precio valida!'; LEAVE body;
      END IF;
      UPDATE Ticket SET IDListaPrecio = p_IDListaPrecio WHERE IDTransaccion = p_IDTransaccion;
      CALL SpTicketPrecios(p_IDTransaccion);
    ELSEIF v_Op = 'ANULAR' THEN
      CALL SpTicketAnularTicket(p_IDEntidad, p_IDTransaccion, p_Observacion, p_IDUsuario, v_Mensaje);
      IF v_Mensaje IS NOT NULL THEN LEAVE body; END IF;
      SET v_Mensaje = 'Ticket anulado';
    ELSEIF v_Op = 'CAMBIAR' THEN
      UPDATE Ticket SET IDMesa = p_IDMesa WHERE IDTransaccion = p_IDTransaccion;
    ELSEIF v_Op = 'UNIR' THEN
      SET v_Destino = (SELECT MAX(IDTransaccion) FROM VTicketMesa WHERE IDEntidad = p_IDEntidad AND IDMesa = p_IDMesa
                       AND IDTransaccion <> p_IDTransaccion);
      IF v_Destino IS NULL THEN SET v_Mensaje = 'La mesa no tiene ticket!'; LEAVE body; END IF;
      SET v_Lineas = (SELECT IFNULL(MAX(ID), 0) FROM DetalleTicket WHERE IDTransaccion = v_Destino);
      UPDATE DetalleTicket SET IDTransaccion = v_Destino, ID = ID + v_Lineas WHERE IDTransaccion = p_IDTransaccion;
      UPDATE Ticket SET IDMesa = NULL WHERE IDTransaccion = p_IDTransaccion;
    ELSEIF v_Op IN ('FACTURAR', 'FACTURARVARIOS', 'FACTURARVARIOSDETALLE') THEN
      IF v_Estado = 'Facturado' THEN SET v_Mensaje = 'El ticket ya esta facturado!'; LEAVE body; END IF;
      IF v_Estado NOT IN ('Cancelado', 'Credito') THEN SET v_Mensaje = 'El ticket debe estar cobrado para facturarlo!'; LEAVE body; END IF;
      IF NOT EXISTS (SELECT 1 FROM DetalleTicket WHERE IDTransaccion = p_IDTransaccion) THEN
        SET v_Mensaje = 'El ticket no tiene productos para facturar!'; LEAVE body;
      END IF;
      SET v_Credito = IF(v_Estado = 'Credito' OR IFNULL(p_Credito, 0) = 1, 1, 0);
      IF v_Op = 'FACTURARVARIOSDETALLE' THEN
        SET v_Venta = (SELECT IDTransaccion FROM Venta WHERE IDEntidad = p_IDEntidad AND IDTransaccion = p_IDTransaccionVenta AND Anulado = 0);
        IF v_Venta IS NULL THEN SET v_Mensaje = 'La factura no existe!'; LEAVE body; END IF;
        INSERT INTO DetalleVenta (IDEntidad, IDTransaccion, ID, IDTransaccionTicket, IDProducto, Descripcion, IDImpuesto, Cantidad,
                                  PrecioUnitario, DescuentoUnitario, PorcentajeDescuento, CostoUnitario, Total, TotalImpuesto,
                                  TotalDiscriminado, TotalDescuento, TotalCosto)
        SELECT D.IDEntidad, v_Venta, (SELECT IFNULL(MAX(ID), 0) FROM DetalleVenta WHERE IDTransaccion = v_Venta)
                 + ROW_NUMBER() OVER (ORDER BY D.IDImpuesto), p_IDTransaccion,
               IFNULL((SELECT MIN(ID) FROM Producto WHERE IDEntidad = p_IDEntidad AND FacturacionVarios = 1), MIN(D.IDProducto)),
               IFNULL(NULLIF(TRIM(p_DetalleVenta), ''), 'VARIOS'), D.IDImpuesto, 1, SUM(D.Total), 0, 0, SUM(D.TotalCosto),
               SUM(D.Total), SUM(D.TotalImpuesto), SUM(D.TotalDiscriminado), 0, SUM(D.TotalCosto)
        FROM VDetalleTicket D WHERE D.IDTransaccion = p_IDTransaccion
        GROUP BY D.IDEntidad, D.IDImpuesto;
        UPDATE Venta SET IDTransaccionCaja = IFNULL(IDTransaccionCaja, (SELECT IDTransaccionCaja FROM Ticket WHERE IDTransaccion = p_IDTransaccion)),
               Credito = Credito OR v_Credito
         WHERE IDTransaccion = v_Venta;
      ELSE
        CALL SpVentaCrear(p_IDEntidad, p_IDTransaccion, IFNULL(NULLIF(p_IDCliente, 0), (SELECT IDCliente FROM Ticket WHERE IDTransaccion = p_IDTransaccion)),
                          p_IDPuntoExpedicion, p_NroComprobante, p_Telefono, p_Direccion, p_Email, p_FechaVencimiento, v_Credito,
                          p_IDMonedaSistema, p_Cotizacion, IFNULL(p_IDTransaccionCaja, (SELECT IDTransaccionCaja FROM Ticket WHERE IDTransaccion = p_IDTransaccion)),
                          p_IDUsuario, p_IDSucursal, p_IDDeposito, p_IDTerminal, v_Venta, v_Mensaje);
        IF v_Venta IS NULL THEN LEAVE body; END IF;
        INSERT INTO DetalleVenta (IDEntidad, IDTransaccion, ID, IDTransaccionTicket, IDProducto, Descripcion, IDImpuesto, Cantidad,
                                  PrecioUnitario, DescuentoUnitario, PorcentajeDescuento, CostoUnitario, Total, TotalImpuesto,
                                  TotalDiscriminado, TotalDescuento, TotalCosto)
        SELECT D.IDEntidad, v_Venta, D.ID, D.IDTransaccion, D.IDProducto, '', D.IDImpuesto, D.Cantidad, D.PrecioUnitario,
               D.DescuentoUnitario, D.PorcentajeDescuento, D.CostoUnitario, D.Total, D.TotalImpuesto, D.TotalDiscriminado,
               D.TotalDescuento, D.TotalCosto
        FROM VDetalleTicket D WHERE D.IDTransaccion = p_IDTransaccion;
        UPDATE Ticket SET IDCliente = (SELECT IDCliente FROM Venta WHERE IDTransaccion = v_Venta) WHERE IDTransaccion = p_IDTransaccion;
      END IF;
      UPDATE Ticket SET Facturado = 1, IDTransaccionVenta = v_Venta, IDMesa = NULL WHERE IDTransaccion = p_IDTransaccion;
      CALL SpVentaTotalizar(v_Venta);
      SET v_Mensaje = 'Ticket facturado';
    ELSE
      SET v_Mensaje = 'Operacion no valida!'; LEAVE body;
    END IF;
    SET v_Procesado = 1, v_Mensaje = IFNULL(v_Mensaje, 'Registro guardado');
  END body;
  SELECT v_Procesado AS Procesado, v_Mensaje AS Mensaje, IFNULL(p_IDTransaccion, 0) AS IDTransaccion,
         IFNULL(v_Venta, 0) AS IDTransaccionVenta;
END $$

-- ocxTicket / frmFormaPago: the ticket's customer (and his price list, with the prices of a pending ticket).
CREATE PROCEDURE SpTicketCliente(p_IDEntidad INT, p_IDTransaccion INT, p_IDCliente INT, p_IDTransaccionCaja INT,
  p_IDOperacion INT, p_IDUsuario INT, p_IDSucursal INT, p_IDDeposito INT, p_IDTerminal INT)
BEGIN
  DECLARE v_Procesado BIT(1) DEFAULT 0;
  DECLARE v_Mensaje VARCHAR(200);
  DECLARE v_Estado VARCHAR(20);
  SET v_Estado = (SELECT FTicketEstado(Anulado, Facturado, Credito, Cancelado, Presupuesto) FROM Ticket
                  WHERE IDEntidad = p_IDEntidad AND IDTransaccion = p_IDTransaccion);
  IF v_Estado IS NULL THEN
    SET v_Mensaje = 'El ticket no existe!';
  ELSEIF v_Estado IN ('Anulado', 'Facturado') THEN
    SET v_Mensaje = CONCAT('El ticket esta ', LOWER(v_Estado), ', no se puede cambiar el cliente!');
  ELSEIF NOT EXISTS (SELECT 1 FROM Cliente WHERE IDEntidad = p_IDEntidad AND ID = p_IDCliente AND Estado = 1) THEN
    SET v_Mensaje = 'Seleccione un cliente valido!';
  ELSE
    UPDATE Ticket SET IDCliente = p_IDCliente,
           IDListaPrecio = IFNULL((SELECT IDListaPrecio FROM Cliente WHERE IDEntidad = p_IDEntidad AND ID = p_IDCliente), IDListaPrecio)
     WHERE IDTransaccion = p_IDTransaccion;
    CALL SpTicketPrecios(p_IDTransaccion);
    SET v_Procesado = 1, v_Mensaje = 'Cliente asignado';
  END IF;
  SELECT v_Procesado AS Procesado, v_Mensaje AS Mensaje;
END $$

-- ocxTicket: the ticket's vendor (0 clears it).
CREATE PROCEDURE SpTicketVendedor(p_IDEntidad INT, p_IDTransaccion INT, p_IDVendedor INT, p_IDTransaccionCaja INT,
  p_IDOperacion INT, p_IDUsuario INT, p_IDSucursal INT, p_IDDeposito INT, p_IDTerminal INT)
BEGIN
  DECLARE v_Procesado BIT(1) DEFAULT 0;
  DECLARE v_Mensaje VARCHAR(200);
  DECLARE v_Estado VARCHAR(20);
  SET v_Estado = (SELECT FTicketEstado(Anulado, Facturado, Credito, Cancelado, Presupuesto) FROM Ticket
                  WHERE IDEntidad = p_IDEntidad AND IDTransaccion = p_IDTransaccion);
  IF v_Estado IS NULL THEN
    SET v_Mensaje = 'El ticket no existe!';
  ELSEIF v_Estado IN ('Anulado', 'Facturado') THEN
    SET v_Mensaje = CONCAT('El ticket esta ', LOWER(v_Estado), ', no se puede cambiar el vendedor!');
  ELSEIF IFNULL(p_IDVendedor, 0) <> 0 AND NOT EXISTS (SELECT 1 FROM Vendedor WHERE IDEntidad = p_IDEntidad AND ID = p_IDVendedor AND Estado = 1) THEN
    SET v_Mensaje = 'Seleccione un vendedor valido!';
  ELSE
    UPDATE Ticket SET IDVendedor = NULLIF(p_IDVendedor, 0) WHERE IDTransaccion = p_IDTransaccion;
    SET v_Procesado = 1, v_Mensaje = 'Vendedor asignado';
  END IF;
  SELECT v_Procesado AS Procesado, v_Mensaje AS Mensaje;
END $$

-- frmFormaPago (COBRAR after the payments, COBRORECIBO for a receipt) and frmTicketRecuperar (COBRAR
-- with no payments: the whole total in cash). What the payments leave unpaid is taken as cash.
-- A refused charge drops the payments the form recorded just before.
CREATE PROCEDURE SpTicketCobrar(p_IDEntidad INT, p_IDTransaccion INT, p_IDTransaccionCaja INT, p_TotalDescuento DECIMAL(18,2),
  p_IDVendedor INT, p_Operacion VARCHAR(50), p_IDOperacion INT, p_IDUsuario INT, p_IDSucursal INT, p_IDDeposito INT,
  p_IDTerminal INT, p_Recibo INT)
BEGIN
  DECLARE v_Procesado BIT(1) DEFAULT 0;
  DECLARE v_Mensaje VARCHAR(200);
  DECLARE v_Estado VARCHAR(20);
  DECLARE v_Total, v_Pagado DECIMAL(18,2);
  DECLARE v_Caja INT;
  body: BEGIN
    IF UPPER(TRIM(IFNULL(p_Operacion, 'COBRAR'))) = 'COBRORECIBO' THEN
      SET v_Total = (SELECT Monto FROM Recibo WHERE IDEntidad = p_IDEntidad AND IDTransaccion = p_IDTransaccion AND Anulado = 0);
      IF v_Total IS NULL THEN SET v_Mensaje = 'El recibo no existe!'; LEAVE body; END IF;
      SET v_Pagado = (SELECT IFNULL(SUM(Importe), 0) FROM FormaPago WHERE IDTransaccion = p_IDTransaccion AND Anulado = 0);
      IF v_Pagado < v_Total THEN
        CALL SpFormaPagoAgregar(p_IDEntidad, p_IDTransaccion, 'EFECTIVO', 'Efectivo', v_Total - v_Pagado, v_Total - v_Pagado, NULL, NULL, '', '', p_Recibo);
      END IF;
      UPDATE Recibo SET Cobrado = 1 WHERE IDTransaccion = p_IDTransaccion;
      SET v_Procesado = 1, v_Mensaje = 'Recibo cobrado'; LEAVE body;
    END IF;
    SELECT FTicketEstado(Anulado, Facturado, Credito, Cancelado, Presupuesto), IDTransaccionCaja INTO v_Estado, v_Caja
      FROM Ticket WHERE IDEntidad = p_IDEntidad AND IDTransaccion = p_IDTransaccion;
    SET v_Total = (SELECT IFNULL(SUM(Total), 0) FROM VDetalleTicket WHERE IDTransaccion = p_IDTransaccion);
    IF v_Estado IS NULL THEN SET v_Mensaje = 'El ticket no existe!'; LEAVE body; END IF;
    IF v_Estado NOT IN ('Pendiente', 'Presupuesto') THEN
      SET v_Mensaje = CONCAT('El ticket ya esta ', LOWER(IF(v_Estado = 'Cancelado', 'cobrado', v_Estado)), '!'); LEAVE body;
    END IF;
    IF NOT EXISTS (SELECT 1 FROM DetalleTicket WHERE IDTransaccion = p_IDTransaccion) THEN
      SET v_Mensaje = 'El ticket no tiene productos para cobrar!';
    ELSEIF v_Total < 0 THEN
      SET v_Mensaje = 'No se puede cobrar montos menores a cero!';
    ELSEIF NOT EXISTS (SELECT 1 FROM Caja WHERE IDTransaccion = v_Caja AND Cerrado = 0) THEN
      SET v_Mensaje = 'La caja del ticket esta cerrada!';
    END IF;
    IF v_Mensaje IS NOT NULL THEN
      DELETE FROM FormaPago WHERE IDTransaccion = p_IDTransaccion;
      LEAVE body;
    END IF;
    SET v_Pagado = (SELECT IFNULL(SUM(Importe), 0) FROM FormaPago WHERE IDTransaccion = p_IDTransaccion AND Anulado = 0);
    IF v_Pagado < v_Total THEN
      CALL SpFormaPagoAgregar(p_IDEntidad, p_IDTransaccion, 'EFECTIVO', 'Efectivo', v_Total - v_Pagado, v_Total - v_Pagado, NULL, NULL, '', '', NULL);
    END IF;
    UPDATE Ticket SET Cancelado = 1, Cerrado = 1, Presupuesto = 0, FechaCobro = NOW(), Saldo = 0, IDMesa = NULL,
           TotalDescuento = IFNULL(p_TotalDescuento, 0), IDVendedor = IFNULL(NULLIF(p_IDVendedor, 0), IDVendedor)
     WHERE IDTransaccion = p_IDTransaccion;
    CALL SpTicketMoverStock(p_IDTransaccion);
    SET v_Procesado = 1, v_Mensaje = 'Ticket cobrado';
  END body;
  SELECT v_Procesado AS Procesado, v_Mensaje AS Mensaje;
END $$

-- frmFormaPago: the ticket goes on the customer's account (not the default customer): stock leaves,
-- the whole total is owed (Saldo) until receipts pay it.
CREATE PROCEDURE SpTicketCredito(p_IDEntidad INT, p_IDTransaccion INT, p_IDTransaccionCaja INT, p_IDOperacion INT,
  p_IDUsuario INT, p_IDSucursal INT, p_IDDeposito INT, p_IDTerminal INT)
BEGIN
  DECLARE v_Procesado BIT(1) DEFAULT 0;
  DECLARE v_Mensaje VARCHAR(200);
  DECLARE v_Estado VARCHAR(20);
  DECLARE v_Total DECIMAL(18,2);
  SET v_Estado = (SELECT FTicketEstado(Anulado, Facturado, Credito, Cancelado, Presupuesto) FROM Ticket
                  WHERE IDEntidad = p_IDEntidad AND IDTransaccion = p_IDTransaccion);
  SET v_Total = (SELECT IFNULL(SUM(Total), 0) FROM VDetalleTicket WHERE IDTransaccion = p_IDTransaccion);
  IF v_Estado IS NULL THEN
    SET v_Mensaje = 'El ticket no existe!';
  ELSEIF v_Estado NOT IN ('Pendiente', 'Presupuesto') THEN
    SET v_Mensaje = 'El ticket ya no esta pendiente!';
  ELSEIF NOT EXISTS (SELECT 1 FROM DetalleTicket WHERE IDTransaccion = p_IDTransaccion) THEN
    SET v_Mensaje = 'El ticket no tiene productos para cobrar!';
  ELSEIF v_Total <= 0 THEN
    SET v_Mensaje = 'El total del ticket debe ser mayor a cero!';
  ELSEIF EXISTS (SELECT 1 FROM Ticket T JOIN Cliente C ON C.IDEntidad = T.IDEntidad AND C.ID = T.IDCliente
                 WHERE T.IDTransaccion = p_IDTransaccion AND C.Predeterminado = 1) THEN
    SET v_Mensaje = 'Seleccione un cliente para la venta a credito!';
  ELSE
    DELETE FROM FormaPago WHERE IDTransaccion = p_IDTransaccion;
    UPDATE Ticket SET Credito = 1, Cerrado = 1, Presupuesto = 0, FechaCobro = NOW(), Saldo = v_Total, IDMesa = NULL
     WHERE IDTransaccion = p_IDTransaccion;
    CALL SpTicketMoverStock(p_IDTransaccion);
    SET v_Procesado = 1, v_Mensaje = 'Ticket a credito';
  END IF;
  SELECT v_Procesado AS Procesado, v_Mensaje AS Mensaje;
END $$

-- frmFormaPago: the ticket becomes a quote; a quote needs a customer (AsignarCliente asks the form for one).
CREATE PROCEDURE SpTicketPresupuesto(p_IDEntidad INT, p_IDTransaccion INT, p_IDTransaccionCaja INT, p_IDOperacion INT,
  p_IDUsuario INT, p_IDSucursal INT, p_IDDeposito INT, p_IDTerminal INT)
BEGIN
  DECLARE v_Procesado, v_AsignarCliente BIT(1) DEFAULT 0;
  DECLARE v_Mensaje VARCHAR(200);
  DECLARE v_Estado VARCHAR(20);
  SET v_Estado = (SELECT FTicketEstado(Anulado, Facturado, Credito, Cancelado, Presupuesto) FROM Ticket
                  WHERE IDEntidad = p_IDEntidad AND IDTransaccion = p_IDTransaccion);
  IF v_Estado IS NULL THEN
    SET v_Mensaje = 'El ticket no existe!';
  ELSEIF v_Estado NOT IN ('Pendiente', 'Presupuesto') THEN
    SET v_Mensaje = 'El ticket ya no esta pendiente!';
  ELSEIF NOT EXISTS (SELECT 1 FROM DetalleTicket WHERE IDTransaccion = p_IDTransaccion) THEN
    SET v_Mensaje = 'El ticket no tiene productos!';
  ELSEIF EXISTS (SELECT 1 FROM Ticket T JOIN Cliente C ON C.IDEntidad = T.IDEntidad AND C.ID = T.IDCliente
                 WHERE T.IDTransaccion = p_IDTransaccion AND C.Predeterminado = 1) THEN
    SET v_AsignarCliente = 1, v_Mensaje = 'El presupuesto necesita un cliente!';
  ELSE
    UPDATE Ticket SET Presupuesto = 1, IDMesa = NULL WHERE IDTransaccion = p_IDTransaccion;
    SET v_Procesado = 1, v_Mensaje = 'Presupuesto guardado';
  END IF;
  SELECT v_Procesado AS Procesado, v_Mensaje AS Mensaje, v_AsignarCliente AS AsignarCliente;
END $$

-- frmTicketRecuperar: annul selected tickets.
CREATE PROCEDURE SpTicketAnular(p_IDEntidad INT, p_IDTransaccion INT, p_IDTransaccionCaja INT, p_IDUsuario INT,
  p_IDSucursal INT, p_IDDeposito INT, p_IDTerminal INT)
BEGIN
  DECLARE v_Mensaje VARCHAR(200);
  CALL SpTicketAnularTicket(p_IDEntidad, p_IDTransaccion, 'Anulado desde tickets', p_IDUsuario, v_Mensaje);
  SELECT FBit(v_Mensaje IS NULL) AS Procesado, IFNULL(v_Mensaje, 'Ticket anulado') AS Mensaje;
END $$

-- frmTicketRecuperar: closes a pending ticket that has no movement (no lines), with no payment.
CREATE PROCEDURE SpTicketCancelarSinMovimiento(p_IDEntidad INT, p_IDTransaccion INT, p_IDTransaccionCaja INT,
  p_IDUsuario INT, p_IDSucursal INT, p_IDDeposito INT, p_IDTerminal INT)
BEGIN
  DECLARE v_Procesado BIT(1) DEFAULT 0;
  DECLARE v_Mensaje VARCHAR(200);
  DECLARE v_Estado VARCHAR(20);
  SET v_Estado = (SELECT FTicketEstado(Anulado, Facturado, Credito, Cancelado, Presupuesto) FROM Ticket
                  WHERE IDEntidad = p_IDEntidad AND IDTransaccion = p_IDTransaccion);
  IF v_Estado IS NULL THEN
    SET v_Mensaje = 'El ticket no existe!';
  ELSEIF v_Estado NOT IN ('Pendiente', 'Presupuesto') THEN
    SET v_Mensaje = 'El ticket ya no esta pendiente!';
  ELSEIF EXISTS (SELECT 1 FROM DetalleTicket WHERE IDTransaccion = p_IDTransaccion) THEN
    SET v_Mensaje = 'El ticket tiene productos, debe cobrarlo o anularlo!';
  ELSE
    UPDATE Ticket SET Cancelado = 1, Cerrado = 1, FechaCobro = NOW(), IDMesa = NULL WHERE IDTransaccion = p_IDTransaccion;
    SET v_Procesado = 1, v_Mensaje = 'Ticket cancelado sin movimiento';
  END IF;
  SELECT v_Procesado AS Procesado, v_Mensaje AS Mensaje;
END $$

-- frmTicket (table tiles) / frmTicketRecuperar: frees the ticket's table.
CREATE PROCEDURE SpTicketLiberar(p_IDEntidad INT, p_IDTransaccion INT, p_IDTransaccionCaja INT, p_IDUsuario INT,
  p_IDSucursal INT, p_IDDeposito INT, p_IDTerminal INT)
BEGIN
  DECLARE v_Procesado BIT(1) DEFAULT 0;
  DECLARE v_Mensaje VARCHAR(200);
  IF NOT EXISTS (SELECT 1 FROM Ticket WHERE IDEntidad = p_IDEntidad AND IDTransaccion = p_IDTransaccion) THEN
    SET v_Mensaje = 'El ticket no existe!';
  ELSE
    UPDATE Ticket SET IDMesa = NULL WHERE IDTransaccion = p_IDTransaccion;
    SET v_Procesado = 1, v_Mensaje = 'Ticket liberado';
  END IF;
  SELECT v_Procesado AS Procesado, v_Mensaje AS Mensaje;
END $$

-- frmDeliveryTicket / frmDeliveryAsignacion: INS assigns a rider with the delivery address (and adds
-- the service @IDProducto at @PrecioUnitario to a ticket still open), LIBERAR takes both off,
-- PICKUP marks the ticket as picked up by the customer.
CREATE PROCEDURE SpTicketDelivery(p_IDEntidad INT, p_IDTransaccion INT, p_IDDelivery INT, p_Direccion VARCHAR(200),
  p_Telefono VARCHAR(100), p_Comentario VARCHAR(500), p_IDProducto INT, p_Cantidad DECIMAL(18,3),
  p_PrecioUnitario DECIMAL(18,2), p_Operacion VARCHAR(50), p_IDUsuario INT, p_IDSucursal INT, p_IDDeposito INT,
  p_IDTerminal INT, p_Lote TINYINT)
BEGIN
  DECLARE v_Procesado BIT(1) DEFAULT 0;
  DECLARE v_Mensaje VARCHAR(200);
  DECLARE v_Op VARCHAR(50) DEFAULT UPPER(TRIM(IFNULL(p_Operacion, '')));
  DECLARE v_Estado VARCHAR(20);
  DECLARE v_Abierto TINYINT;
  DECLARE v_Servicio INT;
  SET v_Estado = (SELECT FTicketEstado(Anulado, Facturado, Credito, Cancelado, Presupuesto) FROM Ticket
                  WHERE IDEntidad = p_IDEntidad AND IDTransaccion = p_IDTransaccion);
  SET v_Abierto = v_Estado IN ('Pendiente', 'Presupuesto'),
      v_Servicio = (SELECT IDProductoDelivery FROM Ticket WHERE IDTransaccion = p_IDTransaccion);
  body: BEGIN
    IF v_Estado IS NULL THEN SET v_Mensaje = 'El ticket no existe!'; LEAVE body; END IF;
    IF v_Estado = 'Anulado' THEN SET v_Mensaje = 'El ticket esta anulado!'; LEAVE body; END IF;
    IF v_Op = 'INS' THEN
      IF NOT EXISTS (SELECT 1 FROM Delivery WHERE IDEntidad = p_IDEntidad AND ID = p_IDDelivery) THEN
        SET v_Mensaje = 'Seleccione un delivery valido!'; LEAVE body;
      END IF;
      UPDATE Ticket SET IDDelivery = p_IDDelivery, Pickup = 0, DireccionDelivery = IFNULL(p_Direccion, ''),
             TelefonoDelivery = IFNULL(p_Telefono, ''), ComentarioDelivery = IFNULL(p_Comentario, '')
       WHERE IDTransaccion = p_IDTransaccion;
      IF v_Abierto = 1 AND IFNULL(p_IDProducto, 0) > 0 AND EXISTS (SELECT 1 FROM Producto WHERE IDEntidad = p_IDEntidad AND ID = p_IDProducto) THEN
        DELETE FROM DetalleTicket WHERE IDTransaccion = p_IDTransaccion AND IDProducto = v_Servicio;
        INSERT INTO DetalleTicket (IDEntidad, IDTransaccion, ID, IDProducto, Cantidad, PrecioUnitario, IDImpuesto, CostoUnitario, Observacion)
        SELECT p_IDEntidad, p_IDTransaccion, (SELECT IFNULL(MAX(ID), 0) + 1 FROM DetalleTicket WHERE IDTransaccion = p_IDTransaccion),
               P.ID, IFNULL(NULLIF(p_Cantidad, 0), 1), IFNULL(p_PrecioUnitario, 0), P.IDImpuesto, P.CostoPromedio, 'Delivery'
        FROM Producto P WHERE P.IDEntidad = p_IDEntidad AND P.ID = p_IDProducto;
        UPDATE Ticket SET IDProductoDelivery = p_IDProducto WHERE IDTransaccion = p_IDTransaccion;
      END IF;
      SET v_Mensaje = 'Delivery asignado';
    ELSEIF v_Op = 'LIBERAR' THEN
      IF v_Abierto = 1 AND v_Servicio IS NOT NULL THEN
        DELETE FROM DetalleTicket WHERE IDTransaccion = p_IDTransaccion AND IDProducto = v_Servicio;
      END IF;
      UPDATE Ticket SET IDDelivery = NULL, Pickup = 0, IDProductoDelivery = IF(v_Abierto = 1, NULL, IDProductoDelivery)
       WHERE IDTransaccion = p_IDTransaccion;
      SET v_Mensaje = 'Delivery liberado';
    ELSEIF v_Op = 'PICKUP' THEN
      UPDATE Ticket SET IDDelivery = NULL, Pickup = 1 WHERE IDTransaccion = p_IDTransaccion;
      SET v_Mensaje = 'Ticket como pickup';
    ELSE
      SET v_Mensaje = 'Operacion no valida!'; LEAVE body;
    END IF;
    SET v_Procesado = 1;
  END body;
  SELECT v_Procesado AS Procesado, v_Mensaje AS Mensaje;
END $$

-- ocxTicketDetalle: the lines of a pending ticket. INS (returns the line's ID and the product's
-- ExigirObservacion; price 0 takes the ticket's list price; a customer exempt of VAT gets the
-- exempt tax), AGRUPAR (@Cantidad more on line @ID), MAS / MENOS (one unit; the last unit
-- removes the line), CANTIDAD, OBS (@AnexarObservacion appends), DEL. With TicketControlarStock
-- a line may not hold more than the depot's stock.
CREATE PROCEDURE SpDetalleTicket(p_IDEntidad INT, p_IDTransaccion INT, p_IDProducto INT, p_ID INT, p_Cantidad DECIMAL(18,4),
  p_IDDepositoOperacion INT, p_Operacion VARCHAR(50), p_IDUsuario INT, p_IDSucursal INT, p_IDDeposito INT, p_IDTerminal INT,
  p_Observacion VARCHAR(500), p_AnexarObservacion TINYINT, p_IDImpuesto INT, p_PrecioUnitario DECIMAL(18,2),
  p_PorcentajeDescuento DECIMAL(18,4), p_DescuentoUnitario DECIMAL(18,2), p_IDPersonal INT, p_IDMascota INT,
  p_IDGuarnicion INT)
BEGIN
  DECLARE v_Procesado, v_ExigirObservacion BIT(1) DEFAULT 0;
  DECLARE v_Mensaje VARCHAR(200);
  DECLARE v_Op VARCHAR(50) DEFAULT UPPER(TRIM(IFNULL(p_Operacion, '')));
  DECLARE v_Estado VARCHAR(20);
  DECLARE v_Lista, v_Impuesto INT;
  DECLARE v_Precio, v_Descuento DECIMAL(18,2);
  DECLARE v_Actual, v_Nueva, v_Disponible DECIMAL(18,3);
  SELECT FTicketEstado(Anulado, Facturado, Credito, Cancelado, Presupuesto), IDListaPrecio INTO v_Estado, v_Lista
    FROM Ticket WHERE IDEntidad = p_IDEntidad AND IDTransaccion = p_IDTransaccion;
  body: BEGIN
    IF v_Estado IS NULL THEN SET v_Mensaje = 'El ticket no existe!'; LEAVE body; END IF;
    IF v_Estado NOT IN ('Pendiente', 'Presupuesto') THEN
      SET v_Mensaje = CONCAT('El ticket esta ', LOWER(IF(v_Estado = 'Cancelado', 'cobrado', v_Estado)), ', no se puede modificar!');
      LEAVE body;
    END IF;
    IF v_Op = 'INS' THEN
      IF NOT EXISTS (SELECT 1 FROM Producto WHERE IDEntidad = p_IDEntidad AND ID = p_IDProducto) THEN
        SET v_Mensaje = 'Producto no encontrado!'; LEAVE body;
      END IF;
      IF (SELECT Estado FROM Producto WHERE IDEntidad = p_IDEntidad AND ID = p_IDProducto) = 0 THEN
        SET v_Mensaje = 'Producto inactivo!'; LEAVE body;
      END IF;
      IF IFNULL(p_Cantidad, 0) = 0 THEN SET v_Mensaje = 'Cantidad no valida!'; LEAVE body; END IF;
      SET v_Nueva = p_Cantidad, p_ID = NULL;
    ELSE
      SET v_Actual = (SELECT Cantidad FROM DetalleTicket WHERE IDTransaccion = p_IDTransaccion AND ID = p_ID);
      IF v_Actual IS NULL THEN SET v_Mensaje = 'El producto no esta en el ticket!'; LEAVE body; END IF;
      SET p_IDProducto = (SELECT IDProducto FROM DetalleTicket WHERE IDTransaccion = p_IDTransaccion AND ID = p_ID);
      SET v_Nueva = CASE v_Op WHEN 'AGRUPAR' THEN v_Actual + IFNULL(p_Cantidad, 0) WHEN 'MAS' THEN v_Actual + 1
                              WHEN 'MENOS' THEN v_Actual - 1 WHEN 'CANTIDAD' THEN p_Cantidad ELSE v_Actual END;
      IF v_Op NOT IN ('AGRUPAR', 'MAS', 'MENOS', 'CANTIDAD', 'OBS', 'DEL') THEN SET v_Mensaje = 'Operacion no valida!'; LEAVE body; END IF;
      IF v_Op = 'CANTIDAD' AND IFNULL(p_Cantidad, 0) <= 0 THEN SET v_Mensaje = 'Cantidad no valida!'; LEAVE body; END IF;
    END IF;
    IF v_Op IN ('INS', 'AGRUPAR', 'MAS', 'CANTIDAD') AND v_Nueva > IFNULL(v_Actual, 0) THEN
      SET v_Disponible = FTicketStockDisponible(p_IDTransaccion, p_IDProducto, p_ID);
      IF v_Disponible IS NOT NULL AND v_Nueva > v_Disponible THEN
        SET v_Mensaje = CONCAT('Stock insuficiente! Existencia disponible: ', FORMAT(GREATEST(v_Disponible, 0), 2, 'es_PY')); LEAVE body;
      END IF;
    END IF;
    IF v_Op = 'INS' THEN
      SET v_Precio = IF(IFNULL(p_PrecioUnitario, 0) <> 0, p_PrecioUnitario,
                     IFNULL((SELECT Precio FROM ProductoListaPrecio WHERE IDEntidad = p_IDEntidad AND IDProducto = p_IDProducto
                             AND IDListaPrecio = v_Lista), 0));
      SET v_Descuento = IF(IFNULL(p_DescuentoUnitario, 0) <> 0, p_DescuentoUnitario,
                        ROUND(v_Precio * IFNULL(p_PorcentajeDescuento, 0) / 100, 2));
      SET v_Impuesto = IF((SELECT C.IVAExento FROM Ticket T JOIN Cliente C ON C.IDEntidad = T.IDEntidad AND C.ID = T.IDCliente
                           WHERE T.IDTransaccion = p_IDTransaccion) = 1,
                          (SELECT MIN(ID) FROM Impuesto WHERE IDEntidad = p_IDEntidad AND Referencia = 'EX'), NULL);
      SET v_Impuesto = IFNULL(v_Impuesto, IFNULL(NULLIF(p_IDImpuesto, 0),
                       (SELECT IDImpuesto FROM Producto WHERE IDEntidad = p_IDEntidad AND ID = p_IDProducto)));
      SET p_ID = (SELECT IFNULL(MAX(ID), 0) + 1 FROM DetalleTicket WHERE IDTransaccion = p_IDTransaccion);
      INSERT INTO DetalleTicket (IDEntidad, IDTransaccion, ID, IDProducto, Cantidad, PrecioUnitario, PorcentajeDescuento,
                                 DescuentoUnitario, IDImpuesto, CostoUnitario, Observacion, IDPersonal, IDMascota, IDGuarnicion)
      SELECT p_IDEntidad, p_IDTransaccion, p_ID, p_IDProducto, p_Cantidad, v_Precio, IFNULL(p_PorcentajeDescuento, 0), v_Descuento,
             v_Impuesto, P.CostoPromedio, IFNULL(p_Observacion, ''), NULLIF(p_IDPersonal, 0), NULLIF(p_IDMascota, 0),
             NULLIF(p_IDGuarnicion, 0)
      FROM Producto P WHERE P.IDEntidad = p_IDEntidad AND P.ID = p_IDProducto;
      SET v_ExigirObservacion = (SELECT ExigirObservacion FROM Producto WHERE IDEntidad = p_IDEntidad AND ID = p_IDProducto);
    ELSEIF v_Op = 'DEL' OR (v_Op = 'MENOS' AND v_Nueva <= 0) THEN
      DELETE FROM DetalleTicket WHERE IDTransaccion = p_IDTransaccion AND ID = p_ID;
    ELSEIF v_Op = 'OBS' THEN
      UPDATE DetalleTicket SET Observacion = IF(IFNULL(p_AnexarObservacion, 0) = 1 AND Observacion <> '',
             CONCAT(Observacion, ' - ', IFNULL(p_Observacion, '')), IFNULL(p_Observacion, ''))
       WHERE IDTransaccion = p_IDTransaccion AND ID = p_ID;
    ELSE
      UPDATE DetalleTicket SET Cantidad = v_Nueva WHERE IDTransaccion = p_IDTransaccion AND ID = p_ID;
    END IF;
    SET v_Procesado = 1, v_Mensaje = 'Registro guardado';
  END body;
  SELECT v_Procesado AS Procesado, v_Mensaje AS Mensaje, v_ExigirObservacion AS ExigirObservacion, IFNULL(p_ID, 0) AS ID;
END $$

-- ocxTicketFunciones (KDS on): the lines for the kitchen or bar not yet sent become the ticket's
-- kitchen order (state 1 pendiente).
CREATE PROCEDURE SpDetalleTicketComanda(p_IDEntidad INT, p_IDTransaccion INT, p_Operacion VARCHAR(50))
BEGIN
  DECLARE v_Procesado BIT(1) DEFAULT 0;
  DECLARE v_Mensaje VARCHAR(200);
  IF NOT EXISTS (SELECT 1 FROM Ticket WHERE IDEntidad = p_IDEntidad AND IDTransaccion = p_IDTransaccion AND Anulado = 0) THEN
    SET v_Mensaje = 'El ticket no existe!';
  ELSEIF NOT EXISTS (SELECT 1 FROM VDetalleTicket WHERE IDTransaccion = p_IDTransaccion AND ImpresosPendientes > 0
                       AND (MandarCocina = 1 OR MandarBar = 1)) THEN
    SET v_Mensaje = 'No hay productos pendientes para la comanda!';
  ELSE
    UPDATE DetalleTicket D JOIN Producto P ON P.IDEntidad = D.IDEntidad AND P.ID = D.IDProducto
       SET D.Impresos = D.Cantidad
     WHERE D.IDTransaccion = p_IDTransaccion AND D.Cantidad > D.Impresos AND (P.MandarCocina = 1 OR P.MandarBar = 1);
    UPDATE Ticket SET KDSEstado = 1, KDSHoraEntrada = NOW(), KDSHoraInicio = NULL WHERE IDTransaccion = p_IDTransaccion;
    SET v_Procesado = 1, v_Mensaje = 'Comanda enviada';
  END IF;
  SELECT v_Procesado AS Procesado, v_Mensaje AS Mensaje;
END $$

-- ocxComanda: a kitchen order goes one step on from @EstadoActual (PENDIENTE, ESPERA, PROCESO,
-- TERMINADO -> ENTREGADO); HoraInicio is the time of day its preparation started.
CREATE PROCEDURE SpComandaOperacion(p_IDEntidad INT, p_IDTransaccion INT, p_EstadoActual VARCHAR(50), p_IDUsuario INT,
  p_IDTerminal INT)
BEGIN
  DECLARE v_Procesado BIT(1) DEFAULT 0;
  DECLARE v_Mensaje VARCHAR(200);
  DECLARE v_Estado INT;
  SET v_Estado = (SELECT KDSEstado FROM Ticket WHERE IDEntidad = p_IDEntidad AND IDTransaccion = p_IDTransaccion);
  SET v_Estado = IFNULL(NULLIF(FIELD(UPPER(TRIM(IFNULL(p_EstadoActual, ''))), 'PENDIENTE', 'ESPERA', 'PROCESO', 'TERMINADO', 'ENTREGADO'), 0),
                        v_Estado);
  IF v_Estado IS NULL THEN
    SET v_Mensaje = 'La comanda no existe!';
  ELSEIF v_Estado >= 5 THEN
    SET v_Mensaje = 'La comanda ya fue entregada!';
  ELSE
    SET v_Estado = GREATEST(v_Estado, 1) + 1;
    UPDATE Ticket SET KDSEstado = v_Estado, KDSHoraInicio = IF(v_Estado = 3, NOW(), KDSHoraInicio),
           KDSHoraEntrada = IFNULL(KDSHoraEntrada, NOW())
     WHERE IDTransaccion = p_IDTransaccion;
    SET v_Procesado = 1, v_Mensaje = 'Comanda actualizada';
  END IF;
  SELECT v_Procesado AS Procesado, v_Mensaje AS Mensaje, TIME(T.KDSHoraInicio) AS HoraInicio, T.KDSHoraEntrada AS HoraEntrada,
         FBit(IFNULL(T.KDSEstado, 0) = 2) AS EnEspera, FBit(IFNULL(T.KDSEstado, 0) = 3) AS EnProceso,
         FBit(IFNULL(T.KDSEstado, 0) = 4) AS Terminado, FBit(IFNULL(T.KDSEstado, 0) = 5) AS Entregado
  FROM (SELECT 1 AS X) X LEFT JOIN Ticket T ON T.IDEntidad = p_IDEntidad AND T.IDTransaccion = p_IDTransaccion;
END $$

-- frmDevolucion: @Cantidad of a product sold on ticket @IDTransaccionTicketDevolucion comes back on
-- ticket @IDTransaccionTicket (which then takes it as a negative line); no more than was sold.
CREATE PROCEDURE SpDevolucionProducto(p_IDEntidad INT, p_IDTransaccionTicket INT, p_IDTransaccionTicketDevolucion INT,
  p_IDProducto INT, p_Cantidad DECIMAL(18,3), p_Operacion VARCHAR(50), p_IDUsuario INT, p_IDTerminal INT)
BEGIN
  DECLARE v_Procesado BIT(1) DEFAULT 0;
  DECLARE v_Mensaje VARCHAR(200);
  DECLARE v_Vendido, v_Devuelto DECIMAL(18,3);
  SET v_Vendido = (SELECT SUM(D.Cantidad) FROM DetalleTicket D JOIN Ticket T ON T.IDTransaccion = D.IDTransaccion
                   WHERE T.IDEntidad = p_IDEntidad AND D.IDTransaccion = p_IDTransaccionTicketDevolucion
                     AND D.IDProducto = p_IDProducto AND T.Anulado = 0 AND T.Cerrado = 1);
  SET v_Devuelto = (SELECT IFNULL(SUM(Cantidad), 0) FROM TicketDevolucion
                    WHERE IDTransaccionTicketDevolucion = p_IDTransaccionTicketDevolucion AND IDProducto = p_IDProducto);
  IF UPPER(TRIM(IFNULL(p_Operacion, 'INS'))) <> 'INS' THEN
    SET v_Mensaje = 'Operacion no valida!';
  ELSEIF v_Vendido IS NULL THEN
    SET v_Mensaje = 'El producto no fue vendido en el comprobante seleccionado!';
  ELSEIF IFNULL(p_Cantidad, 0) <= 0 THEN
    SET v_Mensaje = 'Cantidad no valida!';
  ELSEIF v_Devuelto + p_Cantidad > v_Vendido THEN
    SET v_Mensaje = CONCAT('La cantidad a devolver supera la vendida! Vendido: ', FORMAT(v_Vendido, 2, 'es_PY'), ', devuelto: ', FORMAT(v_Devuelto, 2, 'es_PY'));
  ELSE
    INSERT INTO TicketDevolucion (IDEntidad, IDTransaccionTicket, IDTransaccionTicketDevolucion, IDProducto, Cantidad, IDUsuario)
    VALUES (p_IDEntidad, p_IDTransaccionTicket, p_IDTransaccionTicketDevolucion, p_IDProducto, p_Cantidad, p_IDUsuario);
    SET v_Procesado = 1, v_Mensaje = 'Devolucion registrada';
  END IF;
  SELECT v_Procesado AS Procesado, v_Mensaje AS Mensaje;
END $$

-- frmBuscarComprobante: the branch's charged, credit, invoiced and annulled tickets whose number,
-- customer, RUC or invoice number holds the text (the newest 500).
CREATE PROCEDURE SpComprobanteListar(p_IDEntidad INT, p_IDSucursal INT, p_Busqueda VARCHAR(200), p_Administrador TINYINT)
BEGIN
  DECLARE v_Busqueda VARCHAR(202) DEFAULT CONCAT('%', IFNULL(TRIM(p_Busqueda), ''), '%');
  SELECT IDTransaccion, Numero AS Ticket, IF(Facturado = 1, 'FACTURA', 'TICKET') AS TipoComprobante,
         IF(Facturado = 1, ComprobanteVenta, CONCAT('TICKET ', Numero)) AS Comprobante, Fecha, Cliente, RUC, Estado,
         IDTransaccionCaja, Total
  FROM VTicket
  WHERE IDEntidad = p_IDEntidad AND (IFNULL(p_IDSucursal, 0) = 0 OR IDSucursal = p_IDSucursal)
    AND Estado <> 'Pendiente'
    AND (CAST(Numero AS CHAR) LIKE v_Busqueda OR Cliente LIKE v_Busqueda OR RUC LIKE v_Busqueda OR ComprobanteVenta LIKE v_Busqueda)
  ORDER BY Numero DESC LIMIT 500;
END $$

CREATE PROCEDURE SpComprobanteDetalleListar(p_IDEntidad INT, p_IDTransaccion INT)
BEGIN
  SELECT ID, CodigoBarra, Producto, Cantidad, PrecioUnitario, TotalDescuento, Total, Observacion
  FROM VDetalleTicket WHERE IDEntidad = p_IDEntidad AND IDTransaccion = p_IDTransaccion ORDER BY ID;
END $$

DELIMITER ;
