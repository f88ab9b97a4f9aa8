-- The register and the sale screen: what they list and print from the tickets, payments
-- and registers (read only, except SpBocaCobranza, SPViewVerificarProductoDetalleTicket UPD and
-- SpViewTicketPresupuesto GENERAR, which write what their screens ask for).
-- A register's report (frmReporteCaja, the closing printout) adds up the same rows as 03_80_pagos.sql's VCaja:
-- payments of the register not annulled (FormaPago.IDTransaccionCaja) and cash movements not annulled.

-- The payments of tickets and receipts (ocxReporteFormaPago): one row per payment, FormaPago named as
-- in VFormaPagoAgrupado, Estado the ticket's state.
CREATE VIEW VFormaPagoReporte AS
  SELECT F.IDEntidad, F.IDTransaccion, IFNULL(T.Numero, R.Numero) AS Ticket, F.ID AS Orden, F.Fecha,
         IFNULL(CONCAT('CAJ-', LPAD(K.Numero, 6, '0')), '') AS Caja,
         IF(T.Facturado = 1, IFNULL(V.Comprobante, '---'), '---') AS Factura,
         IF(T.IDTransaccion IS NOT NULL, FTicketEstado(T.Anulado, T.Facturado, T.Credito, T.Cancelado, T.Presupuesto),
            IF(R.Anulado = 1 OR F.Anulado = 1, 'Anulado', 'Recibo')) AS Estado,
         IF(F.Tipo = 'EFECTIVO', 'EFECTIVO', IF(F.Tipo = 'TARJETA', CONCAT('TARJETA ', UPPER(F.Detalle)), UPPER(F.Detalle))) AS FormaPago,
         F.Boleta, F.Importe, IFNULL(TE.Descripcion, '') AS Terminal, K.IDTerminal, IFNULL(T.IDUsuario, X.IDUsuario) AS IDUsuario,
         IFNULL(U.Usuario, '') AS Usuario
  FROM FormaPago F
  JOIN Transaccion X ON X.IDTransaccion = F.IDTransaccion
  LEFT JOIN Ticket T ON T.IDTransaccion = F.IDTransaccion
  LEFT JOIN Recibo R ON R.IDTransaccion = F.IDTransaccion
  LEFT JOIN Venta V ON V.IDTransaccion = T.IDTransaccionVenta
  LEFT JOIN Caja K ON K.IDTransaccion = F.IDTransaccionCaja
  LEFT JOIN Terminal TE ON TE.IDEntidad = K.IDEntidad AND TE.ID = K.IDTerminal
  LEFT JOIN Usuario U ON U.IDEntidad = F.IDEntidad AND U.ID = IFNULL(T.IDUsuario, X.IDUsuario);

-- Collection-platform bills paid at the register (frmBocaCobranza).
CREATE VIEW VBocaCobranza AS
  SELECT B.IDEntidad, B.ID, B.IDTransaccionTicket, B.IDTransaccionCaja, B.IDPlataformaCobranza,
         IFNULL(P.Descripcion, '') AS Plataforma, B.Referencia, B.Importe, B.Fecha, B.IDUsuario, B.IDTerminal
  FROM BocaCobranza B
  LEFT JOIN PlataformaCobranza P ON P.IDPlataformaCobranza = B.IDPlataformaCobranza;

DELIMITER $$

-- frmCajasAbiertas: the open registers of the branch (the one of this terminal is entered at once).
CREATE PROCEDURE SpViewCaja(p_IDEntidad INT, p_IDUsuario INT, p_IDSucursal INT, p_IDPerfil INT)
  SELECT Terminal, Comprobante, Fecha, Hora, Usuario, Tickets, TotalCobrado AS Recibido, IDTransaccion, IDTerminal
  FROM VCaja
  WHERE IDEntidad = p_IDEntidad AND Cerrado = 0 AND (IFNULL(p_IDSucursal, 0) = 0 OR IDSucursal = p_IDSucursal)
  ORDER BY Apertura $$

-- frmReporteCaja and the closing printouts: payments of the register by kind.
CREATE PROCEDURE SpViewTicketCajaFormaPago(p_IDEntidad INT, p_IDTransaccionCaja INT)
  SELECT IF(Tipo = 'EFECTIVO', 'EFECTIVO', IF(Tipo = 'TARJETA', CONCAT('TARJETA ', UPPER(Detalle)), UPPER(Detalle))) AS FormaPago,
         COUNT(*) AS Cantidad, SUM(Importe) AS Total
  FROM FormaPago
  WHERE IDEntidad = p_IDEntidad AND IDTransaccionCaja = p_IDTransaccionCaja AND Anulado = 0
  GROUP BY 1 ORDER BY 1 $$

-- ... its cash put in (Ingreso) and taken out.
CREATE PROCEDURE SpViewTicketCajaMovimiento(p_IDEntidad INT, p_IDTransaccionCaja INT)
  SELECT DATE_FORMAT(Fecha, '%H:%i') AS Hora, IF(Ingreso = 1, 'INGRESO', 'EGRESO') AS Tipo,
         IF(Observacion <> '', Observacion, EntregadoRecibido) AS Observacion, Total, Ingreso
  FROM MovimientoCaja
  WHERE IDEntidad = p_IDEntidad AND IDTransaccionCaja = p_IDTransaccionCaja AND Anulado = 0
  ORDER BY Fecha, IDTransaccion $$

-- ... and the products its tickets sold (charged, on credit or invoiced).
CREATE PROCEDURE SpViewTicketCajaProducto(p_IDEntidad INT, p_IDTransaccionCaja INT)
  SELECT CodigoBarra, Producto, SUM(Cantidad) AS Cantidad, SUM(Total) AS Total
  FROM VDetalleTicket
  WHERE IDEntidad = p_IDEntidad AND IDTransaccionCaja = p_IDTransaccionCaja AND Estado IN ('Cancelado', 'Credito', 'Facturado')
  GROUP BY IDProducto, CodigoBarra, Producto
  ORDER BY Producto $$

-- ocxReporteResumenCaja: one row per register opened in the month (@Mes 0: the whole year), what it
-- took by kind of payment and its cash movements; Total = payments + Entradas - Salidas.
CREATE PROCEDURE SpViewResumenCaja(p_IDEntidad INT, p_Año INT, p_Mes INT)
  SELECT C.Sucursal, DAY(C.Apertura) AS Dia, C.Hora, C.Comprobante AS Caja, C.Terminal, C.Usuario, P.Efectivo, P.`Debito+Trans.`,
         P.`T. Credito`, P.Otros, P.Entradas, P.Salidas,
         P.Efectivo + P.`Debito+Trans.` + P.`T. Credito` + P.Otros + P.Entradas - P.Salidas AS Total
  FROM VCaja C
  JOIN (SELECT K.IDTransaccion,
               IFNULL(SUM(IF(F.Tipo = 'EFECTIVO', F.Importe, 0)), 0) AS Efectivo,
               IFNULL(SUM(IF((F.Tipo = 'TARJETA' AND IFNULL(F.IDTipoTarjeta, 1) <> 2)
                             OR (F.Tipo = 'DOCUMENTO' AND F.Detalle LIKE '%TRANSF%'), F.Importe, 0)), 0) AS `Debito+Trans.`,
               IFNULL(SUM(IF(F.Tipo = 'TARJETA' AND F.IDTipoTarjeta = 2, F.Importe, 0)), 0) AS `T. Credito`,
               IFNULL(SUM(IF(F.Tipo = 'DOCUMENTO' AND F.Detalle NOT LIKE '%TRANSF%', F.Importe, 0)), 0) AS Otros,
               (SELECT IFNULL(SUM(M.Total), 0) FROM MovimientoCaja M WHERE M.IDTransaccionCaja = K.IDTransaccion AND M.Ingreso = 1
                  AND M.Anulado = 0) AS Entradas,
               (SELECT IFNULL(SUM(M.Total), 0) FROM MovimientoCaja M WHERE M.IDTransaccionCaja = K.IDTransaccion AND M.Egreso = 1
                  AND M.Anulado = 0) AS Salidas
        FROM Caja K LEFT JOIN FormaPago F ON F.IDTransaccionCaja = K.IDTransaccion AND F.Anulado = 0
        WHERE K.IDEntidad = p_IDEntidad AND YEAR(K.Apertura) = p_Año AND (IFNULL(p_Mes, 0) = 0 OR MONTH(K.Apertura) = p_Mes)
        GROUP BY K.IDTransaccion) P ON P.IDTransaccion = C.IDTransaccion
  ORDER BY C.Sucursal, C.Apertura $$

-- frmBocaCobranza (called as a procedure, reads the result row): INS a bill of @IDPlataformaCobranza
-- paid with the ticket in its open register, DEL one of them.
CREATE PROCEDURE SpBocaCobranza(p_IDEntidad INT, p_Operacion VARCHAR(50), p_ID INT, p_IDTransaccionTicket INT,
  p_IDTransaccionCaja INT, p_IDPlataformaCobranza INT, p_Referencia VARCHAR(100), p_Importe DECIMAL(18,2), p_IDUsuario INT,
  p_IDTerminal INT)
BEGIN
  DECLARE v_Procesado BIT(1) DEFAULT 0;
  DECLARE v_Mensaje VARCHAR(200);
  DECLARE v_Op VARCHAR(50) DEFAULT UPPER(TRIM(IFNULL(p_Operacion, '')));
  IF v_Op = 'INS' THEN
    IF NOT EXISTS (SELECT 1 FROM Ticket WHERE IDEntidad = p_IDEntidad AND IDTransaccion = p_IDTransaccionTicket AND Anulado = 0) THEN
      SET v_Mensaje = 'El ticket no existe!';
    ELSEIF NOT EXISTS (SELECT 1 FROM Caja WHERE IDEntidad = p_IDEntidad AND Cerrado = 0
                         AND IDTransaccion = IFNULL(NULLIF(p_IDTransaccionCaja, 0),
                                                    (SELECT IDTransaccionCaja FROM Ticket WHERE IDTransaccion = p_IDTransaccionTicket))) THEN
      SET v_Mensaje = 'La caja no esta abierta!';
    ELSEIF NOT EXISTS (SELECT 1 FROM PlataformaCobranzaEntidad WHERE IDEntidad = p_IDEntidad
                         AND IDPlataformaCobranza = p_IDPlataformaCobranza) THEN
      SET v_Mensaje = 'Seleccione la plataforma de cobranza!';
    ELSEIF IFNULL(p_Importe, 0) <= 0 THEN
      SET v_Mensaje = 'El importe debe ser mayor a cero!';
    ELSE
      INSERT INTO BocaCobranza (IDEntidad, ID, IDTransaccionTicket, IDTransaccionCaja, IDPlataformaCobranza, Referencia, Importe,
                                IDUsuario, IDTerminal)
      SELECT p_IDEntidad, (SELECT IFNULL(MAX(ID), 0) + 1 FROM BocaCobranza WHERE IDEntidad = p_IDEntidad), p_IDTransaccionTicket,
             IFNULL(NULLIF(p_IDTransaccionCaja, 0), (SELECT IDTransaccionCaja FROM Ticket WHERE IDTransaccion = p_IDTransaccionTicket)),
             p_IDPlataformaCobranza, IFNULL(TRIM(p_Referencia), ''), p_Importe, p_IDUsuario, p_IDTerminal;
      SET v_Procesado = 1, v_Mensaje = 'Cobranza registrada';
    END IF;
  ELSEIF v_Op = 'DEL' THEN
    IF NOT EXISTS (SELECT 1 FROM BocaCobranza WHERE IDEntidad = p_IDEntidad AND ID = p_ID) THEN
      SET v_Mensaje = 'La cobranza no existe!';
    ELSEIF NOT EXISTS (SELECT 1 FROM BocaCobranza B JOIN Caja K ON K.IDTransaccion = B.IDTransaccionCaja
                       WHERE B.IDEntidad = p_IDEntidad AND B.ID = p_ID AND K.Cerrado = 0) THEN
      SET v_Mensaje = 'La caja de la cobranza esta cerrada!';
    ELSE
      DELETE FROM BocaCobranza WHERE IDEntidad = p_IDEntidad AND ID = p_ID;
      SET v_Procesado = 1, v_Mensaje = 'Cobranza eliminada';
    END IF;
  ELSE
    SET v_Mensaje = 'Operacion no valida!';
  END IF;
  SELECT v_Procesado AS Procesado, v_Mensaje AS Mensaje;
END $$

-- ocxTicketDetalle: the ticket's lines (VDetalleTicket) with the observation under the product when
-- @TicketMostrarObservacion, and KDS, the kitchen state of a kitchen / bar line when @KDS:
-- '*' not sent yet, EE waiting, EP in preparation, TE finished, OK delivered (Ticket.KDSEstado).
CREATE PROCEDURE SpViewDetalleTicket(p_IDEntidad INT, p_IDTransaccion INT, p_TicketMostrarObservacion TINYINT, p_KDS TINYINT)
  SELECT D.IDEntidad, D.IDTransaccion, D.ID, D.IDProducto, D.Referencia, D.Codigo, D.CodigoBarra,
         IF(IFNULL(p_TicketMostrarObservacion, 0) = 1 AND D.Observacion <> '', CONCAT(D.Producto, ' - ', D.Observacion), D.Producto) AS Producto,
         D.Descripcion, D.DescripcionTPV, D.Observacion, D.Cantidad, D.PrecioUnitario, D.PorcentajeDescuento, D.DescuentoUnitario,
         D.IDImpuesto, D.Impuesto, D.`Ref Imp`, D.TotalBruto, D.TotalDescuento, D.Total, D.TotalImpuesto, D.TotalDiscriminado,
         D.CostoUnitario, D.Kilo, D.IDPersonal, D.Personal, D.IDMascota, D.Mascota, D.IDGuarnicion, D.Guarnicion,
         D.MandarCocina, D.MandarBar, D.Impresos, D.ImpresosPendientes,
         CASE WHEN IFNULL(p_KDS, 0) = 0 OR (D.MandarCocina = 0 AND D.MandarBar = 0) THEN ''
              WHEN D.ImpresosPendientes > 0 THEN '*'
              WHEN T.KDSEstado IN (1, 2) THEN 'EE' WHEN T.KDSEstado = 3 THEN 'EP' WHEN T.KDSEstado = 4 THEN 'TE'
              WHEN T.KDSEstado = 5 THEN 'OK' ELSE '' END AS KDS
  FROM VDetalleTicket D JOIN Ticket T ON T.IDTransaccion = D.IDTransaccion
  WHERE D.IDEntidad = p_IDEntidad AND D.IDTransaccion = p_IDTransaccion
  ORDER BY D.ID $$

-- CImpresion / CImpresionTicket: CONSULTA says whether the ticket has kitchen (Cocina) or bar (Bar)
-- lines not printed yet; UPD marks them printed once their slips are out.
CREATE PROCEDURE SPViewVerificarProductoDetalleTicket(p_IDEntidad INT, p_IDTransaccion INT, p_Operacion VARCHAR(50))
BEGIN
  DECLARE v_Procesado BIT(1) DEFAULT 1;
  DECLARE v_Mensaje VARCHAR(200) DEFAULT 'Consulta realizada';
  IF UPPER(TRIM(IFNULL(p_Operacion, 'CONSULTA'))) = 'UPD' THEN
    UPDATE DetalleTicket D JOIN Producto P ON P.IDEntidad = D.IDEntidad AND P.ID = D.IDProducto
       SET D.Impresos = D.Cantidad
     WHERE D.IDEntidad = p_IDEntidad AND D.IDTransaccion = p_IDTransaccion AND D.Cantidad > D.Impresos
       AND (P.MandarCocina = 1 OR P.MandarBar = 1);
    SET v_Mensaje = 'Productos impresos';
  ELSEIF UPPER(TRIM(p_Operacion)) <> 'CONSULTA' THEN
    SET v_Procesado = 0, v_Mensaje = 'Operacion no valida!';
  END IF;
  SELECT v_Procesado AS Procesado, v_Mensaje AS Mensaje,
         FBit(EXISTS (SELECT 1 FROM VDetalleTicket WHERE IDEntidad = p_IDEntidad AND IDTransaccion = p_IDTransaccion
                      AND MandarCocina = 1 AND ImpresosPendientes > 0)) AS Cocina,
         FBit(EXISTS (SELECT 1 FROM VDetalleTicket WHERE IDEntidad = p_IDEntidad AND IDTransaccion = p_IDTransaccion
                      AND MandarBar = 1 AND ImpresosPendientes > 0)) AS Bar;
END $$

-- ocxComandas (the kitchen monitor): CABECERA the kitchen orders not delivered yet (Estado = KDSEstado,
-- 1 pending .. 4 finished; Hora and HoraInicio as times of day), DETALLE their kitchen (COCINA) and bar (BAR) lines.
CREATE PROCEDURE SpViewComandaMonitor(p_IDEntidad INT, p_Tipo VARCHAR(50))
BEGIN
  IF UPPER(TRIM(IFNULL(p_Tipo, 'CABECERA'))) = 'DETALLE' THEN
    SELECT D.IDTransaccion, IF(P.MandarCocina = 1, 'COCINA', 'BAR') AS Tipo, D.Cantidad,
           CONCAT(IF(P.DescripcionTPV <> '', P.DescripcionTPV, P.Descripcion), IF(D.Observacion <> '', CONCAT(' - ', D.Observacion), ''),
                  IFNULL(CONCAT(' (', G.Descripcion, ')'), '')) AS Producto,
           D.Observacion, T.KDSEstado AS Estado
    FROM DetalleTicket D
    JOIN Ticket T ON T.IDTransaccion = D.IDTransaccion
    JOIN Producto P ON P.IDEntidad = D.IDEntidad AND P.ID = D.IDProducto
    LEFT JOIN Guarnicion G ON G.IDEntidad = D.IDEntidad AND G.IDGuarnicion = D.IDGuarnicion
    WHERE T.IDEntidad = p_IDEntidad AND T.Anulado = 0 AND T.KDSEstado BETWEEN 1 AND 4
      AND (P.MandarCocina = 1 OR P.MandarBar = 1) AND D.Impresos > 0
    ORDER BY D.IDTransaccion, 2, D.ID;
  ELSE
    SELECT T.IDTransaccion, T.Orden, T.Numero AS Ticket,
           IFNULL(CONCAT('MESA ', M.Numero), IF(T.IDDelivery IS NOT NULL OR T.Pickup = 1, 'DELIVERY', 'MOSTRADOR')) AS Mesa,
           T.KDSHoraEntrada AS HoraEntrada, TIME(T.KDSHoraEntrada) AS Hora, TIME(T.KDSHoraInicio) AS HoraInicio,
           T.KDSEstado AS Estado, T.Observacion
    FROM Ticket T LEFT JOIN Mesa M ON M.IDEntidad = T.IDEntidad AND M.IDMesa = T.IDMesa
    WHERE T.IDEntidad = p_IDEntidad AND T.Anulado = 0 AND T.KDSEstado BETWEEN 1 AND 4
    ORDER BY T.KDSHoraEntrada, T.IDTransaccion;
  END IF;
END $$

-- ocxTicketProducto (KDS tab): the kitchen orders of the register's tickets with their state.
CREATE PROCEDURE SpViewTPVKDS(p_IDEntidad INT, p_Reporte VARCHAR(50), p_IDTransaccionCaja INT)
  SELECT T.Numero AS Ticket, T.Orden, DATE_FORMAT(T.KDSHoraEntrada, '%H:%i') AS Hora, D.Cantidad,
         IF(P.DescripcionTPV <> '', P.DescripcionTPV, P.Descripcion) AS Producto,
         ELT(T.KDSEstado, 'NUEVO', 'VISTO', 'EN PROCESO', 'TERMINADO', 'ENTREGADO') AS Estado,
         IF(P.MandarCocina = 1, 'COCINA', 'BAR') AS Tipo, D.Observacion
  FROM DetalleTicket D
  JOIN Ticket T ON T.IDTransaccion = D.IDTransaccion
  JOIN Producto P ON P.IDEntidad = D.IDEntidad AND P.ID = D.IDProducto
  WHERE T.IDEntidad = p_IDEntidad AND T.IDTransaccionCaja = p_IDTransaccionCaja AND T.Anulado = 0
    AND T.KDSEstado BETWEEN 1 AND 5 AND (P.MandarCocina = 1 OR P.MandarBar = 1) AND D.Impresos > 0
  ORDER BY T.KDSEstado, T.KDSHoraEntrada, T.Numero, D.ID $$

-- frmDeliveryAsignacion: the register's tickets with products and no rider yet (PENDIENTE) or with one
-- (ASIGNADOS); Precio is the delivery service's price (its line on the ticket, else the price in the
-- ticket's list of the first product named DELIVERY).
CREATE PROCEDURE SpViewDeliveryAsignacion(p_IDEntidad INT, p_IDTransaccionCaja INT, p_Tipo VARCHAR(50))
  SELECT FBit(0) AS Sel, T.IDTransaccion, T.Numero AS Ticket, T.Orden, DATE_FORMAT(T.Fecha, '%H:%i') AS Hora, T.Estado,
         T.Cliente, IF(K.DireccionDelivery <> '', K.DireccionDelivery, T.Direccion) AS Direccion,
         IF(K.TelefonoDelivery <> '', K.TelefonoDelivery, IF(T.Celular <> '', T.Celular, T.Telefono)) AS Telefono,
         K.ComentarioDelivery AS Observacion,
         (SELECT SUM(D.Cantidad) FROM DetalleTicket D WHERE D.IDTransaccion = T.IDTransaccion) AS `Cant.`, T.Total,
         CAST(IFNULL((SELECT MAX(D.PrecioUnitario) FROM DetalleTicket D WHERE D.IDTransaccion = T.IDTransaccion
                      AND D.IDProducto = K.IDProductoDelivery),
              IFNULL((SELECT L.Precio FROM ProductoListaPrecio L JOIN Producto P ON P.IDEntidad = L.IDEntidad AND P.ID = L.IDProducto
                      WHERE L.IDEntidad = T.IDEntidad AND L.IDListaPrecio = T.IDListaPrecio AND P.Descripcion LIKE '%DELIVERY%'
                        AND P.Estado = 1 ORDER BY P.ID LIMIT 1), 0)) AS DECIMAL(18,2)) AS Precio,
         T.Delivery
  FROM VTicket T JOIN Ticket K ON K.IDTransaccion = T.IDTransaccion
  WHERE T.IDEntidad = p_IDEntidad AND T.IDTransaccionCaja = p_IDTransaccionCaja AND T.Anulado = 0
    AND EXISTS (SELECT 1 FROM DetalleTicket D WHERE D.IDTransaccion = T.IDTransaccion)
    AND IF(UPPER(TRIM(IFNULL(p_Tipo, 'PENDIENTE'))) = 'ASIGNADOS', K.IDDelivery IS NOT NULL, K.IDDelivery IS NULL AND K.Pickup = 0)
  ORDER BY T.Numero $$

-- frmTicketPresupuesto: TICKET the tickets of the dates (@SoloPresupuesto: only quotes; @Numero, @RUC
-- narrow it), DETALLE the lines of @IDTransaccion, GENERAR copies the quote @IDTransaccionPresupuesto
-- (lines, customer, list, vendor) into the new pending ticket @IDTransaccion.
CREATE PROCEDURE SpViewTicketPresupuesto(p_IDEntidad INT, p_Desde DATETIME, p_Hasta DATETIME, p_Numero INT, p_RUC VARCHAR(50),
  p_SoloPresupuesto TINYINT, p_Reporte VARCHAR(50), p_IDTransaccion INT, p_IDTransaccionPresupuesto INT)
BEGIN
  DECLARE v_Procesado BIT(1) DEFAULT 0;
  DECLARE v_Mensaje VARCHAR(200);
  DECLARE v_Reporte VARCHAR(50) DEFAULT UPPER(TRIM(IFNULL(p_Reporte, 'TICKET')));
  IF v_Reporte = 'DETALLE' THEN
    SELECT CodigoBarra, Codigo, Producto, `Ref Imp` AS Impuesto, Cantidad, PrecioUnitario, TotalDescuento, Total
    FROM VDetalleTicket WHERE IDEntidad = p_IDEntidad AND IDTransaccion = p_IDTransaccion ORDER BY ID;
  ELSEIF v_Reporte = 'GENERAR' THEN
    IF NOT EXISTS (SELECT 1 FROM Ticket WHERE IDEntidad = p_IDEntidad AND IDTransaccion = p_IDTransaccion AND Cerrado = 0
                     AND Anulado = 0 AND Facturado = 0) THEN
      SET v_Mensaje = 'El ticket nuevo no existe o ya no esta pendiente!';
    ELSEIF EXISTS (SELECT 1 FROM DetalleTicket WHERE IDTransaccion = p_IDTransaccion) THEN
      SET v_Mensaje = 'El ticket nuevo ya tiene productos!';
    ELSEIF NOT EXISTS (SELECT 1 FROM DetalleTicket WHERE IDEntidad = p_IDEntidad AND IDTransaccion = p_IDTransaccionPresupuesto) THEN
      SET v_Mensaje = 'El presupuesto no tiene productos!';
    ELSE
      INSERT INTO DetalleTicket (IDEntidad, IDTransaccion, ID, IDProducto, Cantidad, PrecioUnitario, PorcentajeDescuento,
                                 DescuentoUnitario, IDImpuesto, CostoUnitario, Observacion, IDPersonal, IDMascota, IDGuarnicion)
      SELECT D.IDEntidad, p_IDTransaccion, (SELECT IFNULL(MAX(ID), 0) FROM DetalleTicket WHERE IDTransaccion = p_IDTransaccion) + D.ID,
             D.IDProducto, D.Cantidad, D.PrecioUnitario, D.PorcentajeDescuento, D.DescuentoUnitario, D.IDImpuesto, D.CostoUnitario,
             D.Observacion, D.IDPersonal, D.IDMascota, D.IDGuarnicion
      FROM DetalleTicket D WHERE D.IDTransaccion = p_IDTransaccionPresupuesto;
      UPDATE Ticket T JOIN Ticket Q ON Q.IDTransaccion = p_IDTransaccionPresupuesto
         SET T.IDCliente = Q.IDCliente, T.IDListaPrecio = Q.IDListaPrecio, T.IDVendedor = Q.IDVendedor,
             T.Observacion = IF(T.Observacion = '', Q.Observacion, T.Observacion)
       WHERE T.IDTransaccion = p_IDTransaccion;
      SET v_Procesado = 1, v_Mensaje = 'Presupuesto generado';
    END IF;
    SELECT v_Procesado AS Procesado, v_Mensaje AS Mensaje;
  ELSE
    SELECT T.IDTransaccion, S.Codigo AS Suc, T.Numero, DATE_FORMAT(T.Fecha, '%d/%m/%Y') AS Fecha, T.Hora, T.Cliente, T.RUC,
           T.Usuario, T.Vendedor, T.Estado, T.Total
    FROM VTicket T LEFT JOIN Sucursal S ON S.IDEntidad = T.IDEntidad AND S.ID = T.IDSucursal
    WHERE T.IDEntidad = p_IDEntidad AND T.Anulado = 0
      AND (p_Desde IS NULL OR T.Fecha >= p_Desde) AND (p_Hasta IS NULL OR T.Fecha <= p_Hasta)
      AND (IFNULL(p_Numero, 0) = 0 OR T.Numero = p_Numero)
      AND (NULLIF(TRIM(p_RUC), '') IS NULL OR T.RUC LIKE CONCAT('%', TRIM(p_RUC), '%'))
      AND (IFNULL(p_SoloPresupuesto, 0) = 0 OR T.Presupuesto = 1)
      AND EXISTS (SELECT 1 FROM DetalleTicket D WHERE D.IDTransaccion = T.IDTransaccion)
    ORDER BY T.Numero DESC;
  END IF;
END $$

-- frmTicketVentaVerUltimasFacturas: the newest invoices / credit notes of a point of issue with its
-- stamp (Timbrado, Serie, Vencimiento, Numeracion).
CREATE PROCEDURE SpViewUltimasFacturas(p_IDEntidad INT, p_IDTimbrado INT)
  SELECT V.Comprobante, DATE_FORMAT(V.FechaEmision, '%d/%m/%Y %H:%i') AS Fecha, IFNULL(C.RazonSocial, '') AS Cliente,
         IFNULL(C.RUC, '') AS RUC, IF(V.Anulado = 1, 'ANULADO', 'ACTIVO') AS Estado, V.Total, P.Timbrado, P.TalonarioActual AS Serie,
         DATE_FORMAT(P.Vencimiento, '%d/%m/%Y') AS Vencimiento, P.Rango AS Numeracion
  FROM Venta V
  JOIN VPuntoExpedicion P ON P.IDEntidad = V.IDEntidad AND P.ID = V.IDPuntoExpedicion
  LEFT JOIN Cliente C ON C.IDEntidad = V.IDEntidad AND C.ID = V.IDCliente
  WHERE V.IDEntidad = p_IDEntidad AND V.IDPuntoExpedicion = p_IDTimbrado
  ORDER BY V.NroComprobante DESC LIMIT 50 $$

CREATE PROCEDURE SpViewUltimasNotasCredito(p_IDEntidad INT, p_IDTimbrado INT)
  SELECT N.Comprobante, DATE_FORMAT(N.FechaEmision, '%d/%m/%Y %H:%i') AS Fecha, IFNULL(C.RazonSocial, '') AS Cliente,
         IFNULL(C.RUC, '') AS RUC, IF(N.Anulado = 1, 'ANULADO', 'ACTIVO') AS Estado, N.Total, P.Timbrado, P.TalonarioActual AS Serie,
         DATE_FORMAT(P.Vencimiento, '%d/%m/%Y') AS Vencimiento, P.Rango AS Numeracion
  FROM NotaCredito N
  JOIN VPuntoExpedicion P ON P.IDEntidad = N.IDEntidad AND P.ID = N.IDPuntoExpedicion
  LEFT JOIN Cliente C ON C.IDEntidad = N.IDEntidad AND C.ID = N.IDCliente
  WHERE N.IDEntidad = p_IDEntidad AND N.IDPuntoExpedicion = p_IDTimbrado
  ORDER BY N.NroComprobante DESC LIMIT 50 $$

-- frmNotaCreditoSeleccionarFactura2: the customer's invoices of the dates not annulled; Saldo is what
-- credit notes have not credited yet.
CREATE PROCEDURE SpViewNotaCreditoSeleccionarFactura(p_IDEntidad INT, p_IDCliente INT, p_Desde DATETIME, p_Hasta DATETIME)
  SELECT V.IDTransaccion, V.Comprobante AS Factura, V.FechaEmision, V.Cliente, V.Condicion, V.Total,
         V.Total - IFNULL((SELECT SUM(N.Total) FROM NotaCredito N WHERE N.IDTransaccionVenta = V.IDTransaccion AND N.Anulado = 0), 0) AS Saldo,
         IF(EXISTS (SELECT 1 FROM NotaCredito N WHERE N.IDTransaccionVenta = V.IDTransaccion AND N.Anulado = 0), 'CON NOTA DE CREDITO',
            V.Estado) AS Estado
  FROM VVenta V
  WHERE V.IDEntidad = p_IDEntidad AND V.Anulado = 0 AND (IFNULL(p_IDCliente, 0) = 0 OR V.IDCliente = p_IDCliente)
    AND (p_Desde IS NULL OR V.FechaEmision >= p_Desde) AND (p_Hasta IS NULL OR V.FechaEmision <= p_Hasta)
  ORDER BY V.FechaEmision DESC $$

DELIMITER ;
