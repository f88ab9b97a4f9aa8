-- Access: entities, branches, depots, terminals, profiles, users, per-profile access.
-- Passwords are kept as SHA2(text, 256); new and reset passwords are 12345.

CREATE TABLE Entidad (
  IDEntidad INT NOT NULL PRIMARY KEY,
  RazonSocial VARCHAR(200) NOT NULL DEFAULT '',
  RUC VARCHAR(50) NOT NULL DEFAULT '',
  NombreFantasia VARCHAR(200) NOT NULL DEFAULT '',
  Direccion VARCHAR(200) NOT NULL DEFAULT '',
  Telefono VARCHAR(100) NOT NULL DEFAULT '',
  Sucursales VARCHAR(10) NOT NULL DEFAULT '',   -- licence limits, as the licence gives them
  Terminales VARCHAR(10) NOT NULL DEFAULT '',
  AccesoAutomatico BIT(1) NOT NULL DEFAULT 0,   -- demo auto-login as admin (SpAccesoAutomatico)
  FechaAlta DATETIME NOT NULL DEFAULT CURRENT_TIMESTAMP
);

CREATE TABLE Sucursal (
  IDEntidad INT NOT NULL,
  ID INT NOT NULL,
  Descripcion VARCHAR(100) NOT NULL DEFAULT '',
  Codigo VARCHAR(20) NOT NULL DEFAULT '',
  Referencia VARCHAR(20) NOT NULL DEFAULT '',   -- establishment number printed in voucher numbers (001)
  Direccion VARCHAR(200) NOT NULL DEFAULT '',
  Telefono VARCHAR(100) NOT NULL DEFAULT '',
  Estado BIT(1) NOT NULL DEFAULT 1,
  PRIMARY KEY (IDEntidad, ID)
);

CREATE TABLE Deposito (
  IDEntidad INT NOT NULL,
  ID INT NOT NULL,
  IDSucursal INT NOT NULL,
  Descripcion VARCHAR(100) NOT NULL DEFAULT '',
  Estado BIT(1) NOT NULL DEFAULT 1,
  PRIMARY KEY (IDEntidad, ID)
);

CREATE TABLE Terminal (
  IDEntidad INT NOT NULL,
  ID INT NOT NULL,
  Descripcion VARCHAR(100) NOT NULL DEFAULT '',
  IDDeposito INT NULL,
  CodigoActivacion VARCHAR(300) NOT NULL DEFAULT '',  -- CInfoHardware: NAME CPUID HDDID
  Impresora VARCHAR(200) NOT NULL DEFAULT '',
  Activado BIT(1) NOT NULL DEFAULT 1,
  Caja BIT(1) NOT NULL DEFAULT 1,                     -- works as a cash register
  PRIMARY KEY (IDEntidad, ID)
);

CREATE TABLE Perfil (
  IDEntidad INT NOT NULL,
  ID INT NOT NULL,
  Descripcion VARCHAR(100) NOT NULL DEFAULT '',
  Estado BIT(1) NOT NULL DEFAULT 1,
  PRIMARY KEY (IDEntidad, ID)
);

CREATE TABLE Usuario (
  IDEntidad INT NOT NULL,
  ID INT NOT NULL,
  Nombre VARCHAR(100) NOT NULL DEFAULT '',
  Usuario VARCHAR(50) NOT NULL,
  Password VARCHAR(64) NOT NULL,
  IDPerfil INT NOT NULL,
  Identificador VARCHAR(50) NOT NULL DEFAULT '',
  Email VARCHAR(200) NOT NULL DEFAULT '',
  Estado BIT(1) NOT NULL DEFAULT 1,
  PRIMARY KEY (IDEntidad, ID),
  UNIQUE KEY (IDEntidad, Usuario)
);

-- Screens and their controls whose use a profile can allow (ocxHabilitarPerfiles); shared (IDEntidad 0).
-- Nombre is what the screens compare: the caption ("Anular") or, in frmReporte, the report control's name.
CREATE TABLE FormularioTPV (
  IDEntidad INT NOT NULL DEFAULT 0,
  ID INT NOT NULL,
  Nombre VARCHAR(100) NOT NULL,
  Descripcion VARCHAR(100) NOT NULL DEFAULT '',
  PRIMARY KEY (IDEntidad, ID)
);

CREATE TABLE FormularioTPVControl (
  IDEntidad INT NOT NULL DEFAULT 0,
  IDFormulario INT NOT NULL,
  ID INT NOT NULL,
  Nombre VARCHAR(100) NOT NULL,
  Comentario VARCHAR(200) NOT NULL DEFAULT '',
  PRIMARY KEY (IDEntidad, IDFormulario, ID)
);

-- What a profile may use; a control without a row is allowed.
CREATE TABLE AccesoPerfilTPV (
  IDEntidad INT NOT NULL,
  IDPerfil INT NOT NULL,
  IDFormulario INT NOT NULL,
  IDControl INT NOT NULL,
  Habilitar BIT(1) NOT NULL DEFAULT 1,
  PRIMARY KEY (IDEntidad, IDPerfil, IDFormulario, IDControl)
);

-- Controls hidden or disabled for a profile on a form (CSeguridad.OcultarControlesDenegados; profile 1 skips it).
CREATE TABLE AccesoEspecificoPerfil (
  IDEntidad INT NOT NULL,
  IDPerfil INT NOT NULL,
  Tag VARCHAR(100) NOT NULL,
  NombreControl VARCHAR(100) NOT NULL,
  Control BIT(1) NOT NULL DEFAULT 1,
  Enabled BIT(1) NOT NULL DEFAULT 0,
  Visible BIT(1) NOT NULL DEFAULT 0,
  Habilitado BIT(1) NOT NULL DEFAULT 1,
  PRIMARY KEY (IDEntidad, IDPerfil, Tag, NombreControl)
);

INSERT INTO FormularioTPV (ID, Nombre, Descripcion) VALUES
  (1, 'frmTicket', 'Ticket'), (2, 'frmTicketFactura', 'Facturas'), (3, 'frmTicketRecuperar', 'Recuperar tickets'),
  (4, 'frmPagoRegistrado', 'Pagos registrados'), (5, 'frmReporte', 'Reportes');

INSERT INTO FormularioTPVControl (IDFormulario, ID, Nombre, Comentario) VALUES
  (1, 1, 'Ticket', 'Boton Ticket'), (1, 2, 'Nuevo', 'Nuevo ticket'), (1, 3, 'Cliente', 'Cambiar cliente'),
  (1, 4, 'Comprobante', 'Cambiar comprobante'), (1, 5, 'Datos', 'Datos del ticket'),
  (1, 6, 'Lista de Precio', 'Cambiar lista de precio'), (1, 7, 'Opciones', 'Opciones'),
  (1, 8, 'Vendedor', 'Cambiar vendedor'), (1, 9, 'Eliminar', 'Eliminar item'), (1, 10, 'Menos', 'Restar cantidad'),
  (1, 11, 'Descuentos', 'Aplicar descuentos'), (1, 12, 'Devoluciones', 'Devoluciones'),
  (1, 13, 'Cambiar de Precio', 'Cambiar precio'), (1, 14, 'Visualizar Stock', 'Ver existencia'),
  (2, 1, 'Anular', 'Anular factura'), (2, 2, 'Eliminar', 'Eliminar factura'), (2, 3, 'Imprimir', 'Imprimir factura'),
  (3, 1, 'Todos', 'Ver todos'), (3, 2, 'Pendientes', 'Ver pendientes'), (3, 3, 'Facturados', 'Ver facturados'),
  (3, 4, 'Anulados', 'Ver anulados'), (3, 5, 'Cancelados', 'Ver cancelados'), (3, 6, 'Anular', 'Anular ticket'),
  (3, 7, 'Cancelar sin movimiento', 'Cancelar sin movimiento'), (3, 8, 'Cobrar', 'Cobrar ticket'),
  (3, 9, 'Facturar', 'Facturar ticket'), (3, 10, 'Liberar', 'Liberar ticket'),
  (4, 1, 'Anular', 'Anular pago'),
  (5, 1, 'ocxReporteVentaProducto', 'Ventas por Producto'), (5, 2, 'ocxReporteExtractoProducto', 'Extracto de Movimiento de Producto'),
  (5, 3, 'ocxReporteProductoCliente', 'Ventas por Cliente'), (5, 4, 'ocxReporteExistenciaValorizada', 'Existencia Valorizada'),
  (5, 5, 'ocxReporteExistenciaDeposito', 'Existencia en Deposito'), (5, 6, 'ocxReporteProductosMasMenosVendidos', 'Productos Mas y Menos Vendidos'),
  (5, 7, 'ocxReporteListadoVenta', 'Listado de Ventas'), (5, 8, 'ocxListaPrecioProducto', 'Lista de Precios'),
  (5, 9, 'ocxReporteVentaVendedor', 'Venta por Vendedor'), (5, 10, 'ocxReporteListadoClienteSaldo', 'Cuentas a Cobrar'),
  (5, 11, 'ocxReporteListadoRecibo', 'Listado de Recibos'), (5, 12, 'ocxReporteLibroVenta', 'Libro Venta'),
  (5, 13, 'ocxReporteDelivery', 'Delivery'), (5, 14, 'ocxReporteFormaPago', 'Forma de Pago'),
  (5, 15, 'ocxReporteTicketDetallado', 'Ticket Detallado'), (5, 16, 'ocxReporteHistorialMascota', 'Historial de Mascotas'),
  (5, 17, 'ocxReportePersonal', 'Ventas por Personal'), (5, 18, 'ocxReporteCompraVenta', 'Compras Vs Ventas'),
  (5, 19, 'ocxReporteMovimientoStock', 'Movimientos de Stock'), (5, 20, 'ocxRG90Venta', 'RG 90'),
  (5, 21, 'ocxReporteCompra', 'Compras'), (5, 22, 'ocxReporteReposicionSugerida', 'Reposicion Sugerida'),
  (5, 23, 'ocxReporteLibroCompra', 'Libro Compra'), (5, 24, 'ocxReporteProducto', 'Producto'),
  (5, 25, 'ocxReporteResumenCaja', 'Resumen de Caja x Mes'), (5, 26, 'ocxReporteVentaUsuario', 'Ventas por Usuario');

CREATE VIEW VEntidad AS
  SELECT IDEntidad, RazonSocial, RUC, NombreFantasia, Direccion, Telefono, Sucursales, Terminales, AccesoAutomatico
  FROM Entidad;

CREATE VIEW VSucursal AS
  SELECT IDEntidad, ID, Codigo, Descripcion, Referencia, Direccion, Telefono, Estado FROM Sucursal;

CREATE VIEW VDeposito AS
  SELECT D.IDEntidad, D.ID, S.Codigo, D.Descripcion AS Deposito, D.IDSucursal, S.Descripcion AS Sucursal,
         CONCAT(S.Descripcion, ' - ', D.Descripcion) AS `Suc-Dep`, D.Estado, D.Estado AS Activo
  FROM Deposito D JOIN Sucursal S ON S.IDEntidad = D.IDEntidad AND S.ID = D.IDSucursal;

CREATE VIEW VTerminal AS
  SELECT T.IDEntidad, T.ID, T.Descripcion, D.IDSucursal, S.Descripcion AS Sucursal, T.IDDeposito,
         D.Descripcion AS Deposito, T.CodigoActivacion, T.Activado, T.Caja, T.Impresora
  FROM Terminal T
  LEFT JOIN Deposito D ON D.IDEntidad = T.IDEntidad AND D.ID = T.IDDeposito
  LEFT JOIN Sucursal S ON S.IDEntidad = D.IDEntidad AND S.ID = D.IDSucursal;

CREATE VIEW VPerfil AS SELECT IDEntidad, ID, Descripcion, Estado FROM Perfil;

CREATE VIEW VUsuario AS
  SELECT U.IDEntidad, U.ID, U.Nombre, U.Usuario, U.Identificador, U.IDPerfil, P.Descripcion AS Perfil, U.Email, U.Estado
  FROM Usuario U LEFT JOIN Perfil P ON P.IDEntidad = U.IDEntidad AND P.ID = U.IDPerfil;

CREATE VIEW VFormularioTPVControl AS
  SELECT C.IDEntidad, C.IDFormulario, F.Nombre AS Formulario, C.ID, C.Nombre, C.Comentario
  FROM FormularioTPVControl C JOIN FormularioTPV F ON F.IDEntidad = C.IDEntidad AND F.ID = C.IDFormulario;

-- Every control of every screen for every profile, allowed unless a row says otherwise.
CREATE VIEW VAccesoPerfilTPV AS
  SELECT P.IDEntidad, P.ID AS IDPerfil, C.IDFormulario, F.Nombre AS FormularioNombre, C.ID AS IDControl,
         C.Nombre AS Control, C.Nombre AS ControlNombre, FBit(IFNULL(A.Habilitar, 1)) AS Habilitar
  FROM Perfil P
  JOIN FormularioTPVControl C ON C.IDEntidad = 0
  JOIN FormularioTPV F ON F.IDEntidad = C.IDEntidad AND F.ID = C.IDFormulario
  LEFT JOIN AccesoPerfilTPV A ON A.IDEntidad = P.IDEntidad AND A.IDPerfil = P.ID
       AND A.IDFormulario = C.IDFormulario AND A.IDControl = C.ID;

CREATE VIEW VAccesoEspecificoPerfil AS
  SELECT IDEntidad, IDPerfil, Tag, NombreControl, Control, Enabled, Visible, Habilitado FROM AccesoEspecificoPerfil;

DELIMITER $$

-- frmLogin.Login: checks user and password, picks the depot (the one chosen, else the terminal's, else the first).
CREATE PROCEDURE SpAcceso(p_IDEntidad INT, p_Usuario VARCHAR(50), p_Password VARCHAR(100), p_IDTerminal INT,
  p_IDDeposito INT, p_Version VARCHAR(50), p_IP VARCHAR(50))
BEGIN
  DECLARE v_Procesado BIT(1) DEFAULT 0;
  DECLARE v_Mensaje VARCHAR(200) DEFAULT 'Usuario o contraseña incorrectos!';
  DECLARE v_IDEntidad, v_ID, v_IDDeposito INT;
  DECLARE v_Password VARCHAR(64);
  DECLARE v_Estado BIT(1);
  SELECT IDEntidad, ID, Password, Estado INTO v_IDEntidad, v_ID, v_Password, v_Estado FROM Usuario
   WHERE (p_IDEntidad IS NULL OR IDEntidad = p_IDEntidad) AND Usuario = TRIM(p_Usuario) LIMIT 1;
  IF v_ID IS NOT NULL AND v_Password = SHA2(IFNULL(p_Password, ''), 256) THEN
    SET v_IDDeposito = (SELECT ID FROM Deposito
     WHERE IDEntidad = v_IDEntidad AND Estado = 1
     ORDER BY ID = p_IDDeposito DESC,
              ID = (SELECT IDDeposito FROM Terminal WHERE IDEntidad = v_IDEntidad AND ID = p_IDTerminal) DESC, ID
     LIMIT 1);
    IF v_Estado = 0 THEN
      SET v_Mensaje = 'El usuario esta inactivo!';
    ELSEIF v_IDDeposito IS NULL THEN
      SET v_Mensaje = 'No hay ningun deposito habilitado!';
    ELSE
      SET v_Procesado = 1, v_Mensaje = 'Acceso correcto';
      INSERT INTO LogSuceso (IDEntidad, IDUsuario, IDTerminal, Operacion, Tabla)
      VALUES (v_IDEntidad, v_ID, p_IDTerminal, 'ACCESO', CONCAT('Usuario v', IFNULL(p_Version, ''), ' ', IFNULL(p_IP, '')));
    END IF;
  END IF;
  SELECT v_Procesado AS Procesado, v_Mensaje AS Mensaje, U.ID, U.Usuario, U.IDPerfil, U.Identificador,
         D.ID AS IDDeposito, D.IDSucursal, D.Descripcion AS Deposito, S.Descripcion AS Sucursal
  FROM (SELECT 1 AS X) X
  LEFT JOIN Usuario U ON v_Procesado = 1 AND U.IDEntidad = v_IDEntidad AND U.ID = v_ID
  LEFT JOIN Deposito D ON v_Procesado = 1 AND D.IDEntidad = v_IDEntidad AND D.ID = v_IDDeposito
  LEFT JOIN Sucursal S ON S.IDEntidad = D.IDEntidad AND S.ID = D.IDSucursal;
END $$

-- frmLogin.EntrarAutomatico: the demo logs in as admin / 12345 when the entity allows it.
CREATE PROCEDURE SpAccesoAutomatico(p_IDEntidad INT)
BEGIN
  DECLARE v_Procesado BIT(1) DEFAULT 0;
  SET v_Procesado = EXISTS (SELECT 1 FROM Entidad E JOIN Usuario U ON U.IDEntidad = E.IDEntidad
   WHERE E.IDEntidad = p_IDEntidad AND E.AccesoAutomatico = 1 AND U.Usuario = 'admin' AND U.Estado = 1
     AND U.Password = SHA2('12345', 256));
  SELECT v_Procesado AS Procesado, IF(v_Procesado = 1, 'Acceso automatico', 'Sin acceso automatico') AS Mensaje;
END $$

-- ocxHabilitarPerfiles: allows or denies one control of a screen to a profile.
CREATE PROCEDURE SpAccesoPerfilTPV(p_IDEntidad INT, p_IDPerfil INT, p_IDFormulario INT, p_IDControl INT, p_Habilitar TINYINT)
BEGIN
  IF EXISTS (SELECT 1 FROM Perfil WHERE IDEntidad = p_IDEntidad AND ID = p_IDPerfil) THEN
    INSERT INTO AccesoPerfilTPV (IDEntidad, IDPerfil, IDFormulario, IDControl, Habilitar)
    VALUES (p_IDEntidad, p_IDPerfil, p_IDFormulario, p_IDControl, IFNULL(p_Habilitar, 1))
    ON DUPLICATE KEY UPDATE Habilitar = VALUES(Habilitar);
  END IF;
END $$

-- frmTerminal (batch, reads Procesado/Mensaje) and frmAccesoTerminal (RPC, INS).
CREATE PROCEDURE SpTerminal(p_IDEntidad INT, p_ID INT, p_Descripcion VARCHAR(100), p_IDDeposito INT,
  p_CodigoActivacion VARCHAR(300), p_Impresora VARCHAR(200), p_Operacion VARCHAR(50), p_IDUsuario INT,
  p_IDTerminal INT, INOUT p_Mensaje VARCHAR(200), INOUT p_Procesado VARCHAR(5))
BEGIN
  DECLARE v_Procesado BIT(1) DEFAULT 0;
  DECLARE v_Op VARCHAR(50) DEFAULT UPPER(TRIM(IFNULL(p_Operacion, '')));
  DECLARE v_Codigo VARCHAR(300) DEFAULT TRIM(IFNULL(p_CodigoActivacion, ''));
  DECLARE v_Limite VARCHAR(10);
  SET p_Mensaje = NULL;
  SET v_Limite = (SELECT Terminales FROM Entidad WHERE IDEntidad = p_IDEntidad);
  IF v_Op NOT IN ('INS', 'UPD', 'DEL') THEN
    SET p_Mensaje = 'Operacion no valida!';
  ELSEIF v_Op IN ('UPD', 'DEL') AND NOT EXISTS (SELECT 1 FROM Terminal WHERE IDEntidad = p_IDEntidad AND ID = p_ID) THEN
    SET p_Mensaje = 'El registro no existe!';
  ELSEIF v_Op = 'DEL' THEN
    IF p_ID = p_IDTerminal THEN
      SET p_Mensaje = 'No se puede eliminar la terminal en uso!';
    ELSE
      DELETE FROM FormularioImpresionTerminal WHERE IDEntidad = p_IDEntidad AND IDTerminal = p_ID;
      DELETE FROM Terminal WHERE IDEntidad = p_IDEntidad AND ID = p_ID;
      SET v_Procesado = 1, p_Mensaje = 'Registro eliminado!';
    END IF;
  ELSEIF NULLIF(TRIM(p_Descripcion), '') IS NULL THEN
    SET p_Mensaje = 'Debe ingresar una descripcion valida!';
  ELSEIF NOT EXISTS (SELECT 1 FROM Deposito WHERE IDEntidad = p_IDEntidad AND ID = p_IDDeposito) THEN
    SET p_Mensaje = 'Seleccione un deposito valido!';
  ELSEIF v_Codigo <> '' AND EXISTS (SELECT 1 FROM Terminal WHERE IDEntidad = p_IDEntidad AND CodigoActivacion = v_Codigo
                                      AND (v_Op = 'INS' OR ID <> p_ID)) THEN
    SET p_Mensaje = 'El codigo de activacion ya esta registrado en otra terminal!';
  ELSEIF v_Op = 'INS' AND v_Limite REGEXP '^[0-9]+$' AND v_Limite > 0
         AND (SELECT COUNT(*) FROM Terminal WHERE IDEntidad = p_IDEntidad) >= v_Limite THEN
    SET p_Mensaje = 'Se alcanzo la cantidad de terminales de la licencia!';
  ELSEIF v_Op = 'INS' THEN
    IF p_ID IS NULL OR EXISTS (SELECT 1 FROM Terminal WHERE IDEntidad = p_IDEntidad AND ID = p_ID) THEN
      SET p_ID = (SELECT IFNULL(MAX(ID), 0) + 1 FROM Terminal WHERE IDEntidad = p_IDEntidad);
    END IF;
    INSERT INTO Terminal (IDEntidad, ID, Descripcion, IDDeposito, CodigoActivacion, Impresora)
    VALUES (p_IDEntidad, p_ID, TRIM(p_Descripcion), p_IDDeposito, v_Codigo, IFNULL(p_Impresora, ''));
    SET v_Procesado = 1, p_Mensaje = 'Registro guardado!';
  ELSE
    UPDATE Terminal SET Descripcion = TRIM(p_Descripcion), IDDeposito = p_IDDeposito, CodigoActivacion = v_Codigo,
           Impresora = IFNULL(p_Impresora, Impresora)
     WHERE IDEntidad = p_IDEntidad AND ID = p_ID;
    SET v_Procesado = 1, p_Mensaje = 'Registro guardado!';
  END IF;
  SET p_Procesado = IF(v_Procesado = 1, 'True', 'False');
  SELECT v_Procesado AS Procesado, p_Mensaje AS Mensaje, p_ID AS ID;
END $$

-- frmUsuario (RPC). A new user's password is 12345.
CREATE PROCEDURE SpUsuario(p_IDEntidad INT, p_ID INT, p_Nombre VARCHAR(100), p_Usuario VARCHAR(50), p_IDPerfil INT,
  p_Identificador VARCHAR(50), p_Email VARCHAR(200), p_Estado TINYINT, p_Operacion VARCHAR(50),
  p_IDUsuario INT, p_IDTerminal INT, INOUT p_Mensaje VARCHAR(200), INOUT p_Procesado VARCHAR(5))
BEGIN
  DECLARE v_Op VARCHAR(50) DEFAULT UPPER(TRIM(IFNULL(p_Operacion, '')));
  SET p_Procesado = 'False', p_Usuario = TRIM(p_Usuario);
  IF v_Op NOT IN ('INS', 'UPD', 'DEL') THEN
    SET p_Mensaje = 'Operacion no valida!';
  ELSEIF v_Op IN ('UPD', 'DEL') AND NOT EXISTS (SELECT 1 FROM Usuario WHERE IDEntidad = p_IDEntidad AND ID = p_ID) THEN
    SET p_Mensaje = 'El registro no existe!';
  ELSEIF v_Op = 'DEL' THEN
    DELETE FROM Usuario WHERE IDEntidad = p_IDEntidad AND ID = p_ID;
    SET p_Procesado = 'True', p_Mensaje = 'Registro eliminado!';
  ELSEIF NULLIF(TRIM(p_Nombre), '') IS NULL OR NULLIF(p_Usuario, '') IS NULL THEN
    SET p_Mensaje = 'Debe ingresar un nombre y un usuario validos!';
  ELSEIF NOT EXISTS (SELECT 1 FROM Perfil WHERE IDEntidad = p_IDEntidad AND ID = p_IDPerfil) THEN
    SET p_Mensaje = 'Seleccione un perfil valido!';
  ELSEIF EXISTS (SELECT 1 FROM Usuario WHERE IDEntidad = p_IDEntidad AND Usuario = p_Usuario AND (v_Op = 'INS' OR ID <> p_ID)) THEN
    SET p_Mensaje = 'El nombre de usuario ya existe!';
  ELSEIF v_Op = 'INS' THEN
    IF p_ID IS NULL OR EXISTS (SELECT 1 FROM Usuario WHERE IDEntidad = p_IDEntidad AND ID = p_ID) THEN
      SET p_ID = (SELECT IFNULL(MAX(ID), 0) + 1 FROM Usuario WHERE IDEntidad = p_IDEntidad);
    END IF;
    INSERT INTO Usuario (IDEntidad, ID, Nombre, Usuario, Password, IDPerfil, Identificador, Email, Estado)
    VALUES (p_IDEntidad, p_ID, TRIM(p_Nombre), p_Usuario, SHA2('12345', 256), p_IDPerfil, IFNULL(p_Identificador, ''),
            IFNULL(p_Email, ''), IFNULL(p_Estado, 1));
    SET p_Procesado = 'True', p_Mensaje = 'Registro guardado! Contraseña inicial: 12345';
  ELSE
    UPDATE Usuario SET Nombre = TRIM(p_Nombre), Usuario = p_Usuario, IDPerfil = p_IDPerfil,
           Identificador = IFNULL(p_Identificador, Identificador), Email = IFNULL(p_Email, Email), Estado = IFNULL(p_Estado, Estado)
     WHERE IDEntidad = p_IDEntidad AND ID = p_ID;
    SET p_Procesado = 'True', p_Mensaje = 'Registro guardado!';
  END IF;
END $$

-- frmPerfil (RPC). A profile given to users is not deleted; its access rows go with it.
CREATE PROCEDURE SpPerfil(p_IDEntidad INT, p_ID INT, p_Descripcion VARCHAR(100), p_Estado TINYINT, p_Operacion VARCHAR(50),
  p_IDUsuario INT, p_IDTerminal INT, INOUT p_Mensaje VARCHAR(200), INOUT p_Procesado VARCHAR(5))
BEGIN
  DECLARE v_Op VARCHAR(50) DEFAULT UPPER(TRIM(IFNULL(p_Operacion, '')));
  SET p_Procesado = 'False';
  IF v_Op NOT IN ('INS', 'UPD', 'DEL') THEN
    SET p_Mensaje = 'Operacion no valida!';
  ELSEIF v_Op IN ('UPD', 'DEL') AND NOT EXISTS (SELECT 1 FROM Perfil WHERE IDEntidad = p_IDEntidad AND ID = p_ID) THEN
    SET p_Mensaje = 'El registro no existe!';
  ELSEIF v_Op = 'DEL' THEN
    IF EXISTS (SELECT 1 FROM Usuario WHERE IDEntidad = p_IDEntidad AND IDPerfil = p_ID) THEN
      SET p_Mensaje = 'El perfil esta asignado a usuarios, no se puede eliminar!';
    ELSE
      DELETE FROM AccesoPerfilTPV WHERE IDEntidad = p_IDEntidad AND IDPerfil = p_ID;
      DELETE FROM Perfil WHERE IDEntidad = p_IDEntidad AND ID = p_ID;
      SET p_Procesado = 'True', p_Mensaje = 'Registro eliminado!';
    END IF;
  ELSEIF NULLIF(TRIM(p_Descripcion), '') IS NULL THEN
    SET p_Mensaje = 'Debe ingresar una descripcion valida!';
  ELSEIF v_Op = 'INS' THEN
    IF p_ID IS NULL OR EXISTS (SELECT 1 FROM Perfil WHERE IDEntidad = p_IDEntidad AND ID = p_ID) THEN
      SET p_ID = (SELECT IFNULL(MAX(ID), 0) + 1 FROM Perfil WHERE IDEntidad = p_IDEntidad);
    END IF;
    INSERT INTO Perfil (IDEntidad, ID, Descripcion, Estado) VALUES (p_IDEntidad, p_ID, TRIM(p_Descripcion), IFNULL(p_Estado, 1));
    SET p_Procesado = 'True', p_Mensaje = 'Registro guardado!';
  ELSE
    UPDATE Perfil SET Descripcion = TRIM(p_Descripcion), Estado = IFNULL(p_Estado, Estado) WHERE IDEntidad = p_IDEntidad AND ID = p_ID;
    SET p_Procesado = 'True', p_Mensaje = 'Registro guardado!';
  END IF;
END $$

-- frmCambiarUsuarioContraseña (RPC): the session user's own password.
CREATE PROCEDURE `SpCambiarContraseña`(p_IDEntidad INT, p_IDUsuario INT, p_IDPerfil INT, p_IDSucursal INT,
  p_IDTerminal INT, `p_ContraseñaActual` VARCHAR(100), `p_ContraseñaNueva` VARCHAR(100),
  INOUT p_Mensaje VARCHAR(200), INOUT p_Procesado VARCHAR(5))
BEGIN
  SET p_Procesado = 'False';
  IF NOT EXISTS (SELECT 1 FROM Usuario WHERE IDEntidad = p_IDEntidad AND ID = p_IDUsuario
                   AND Password = SHA2(IFNULL(`p_ContraseñaActual`, ''), 256)) THEN
    SET p_Mensaje = 'La contraseña actual no es correcta!';
  ELSEIF IFNULL(`p_ContraseñaNueva`, '') = '' THEN
    SET p_Mensaje = 'Debe ingresar una contraseña!';
  ELSE
    UPDATE Usuario SET Password = SHA2(`p_ContraseñaNueva`, 256) WHERE IDEntidad = p_IDEntidad AND ID = p_IDUsuario;
    SET p_Procesado = 'True', p_Mensaje = 'Contraseña cambiada!';
  END IF;
END $$

-- frmUsuario.ReestablecerContraseña (RPC): back to 12345.
CREATE PROCEDURE `SpReestablecerContraseña`(p_IDEntidad INT, p_IDUsuarioCambio INT, p_IDUsuario INT, p_IDPerfil INT,
  p_IDSucursal INT, p_IDTerminal INT, INOUT p_Mensaje VARCHAR(200), INOUT p_Procesado VARCHAR(5))
BEGIN
  SET p_Procesado = 'False';
  IF NOT EXISTS (SELECT 1 FROM Usuario WHERE IDEntidad = p_IDEntidad AND ID = p_IDUsuarioCambio) THEN
    SET p_Mensaje = 'El usuario no existe!';
  ELSE
    UPDATE Usuario SET Password = SHA2('12345', 256) WHERE IDEntidad = p_IDEntidad AND ID = p_IDUsuarioCambio;
    SET p_Procesado = 'True', p_Mensaje = 'Contraseña reestablecida a 12345';
  END IF;
END $$

-- frmSucursal, frmSucursalDeposito (RPC). A new branch gets its settings row (ConfiguracionesTPV).
CREATE PROCEDURE SpSucursal(p_IDEntidad INT, p_ID INT, p_Descripcion VARCHAR(100), p_Codigo VARCHAR(20),
  p_Referencia VARCHAR(20), p_Estado TINYINT, p_Direccion VARCHAR(200), p_Telefono VARCHAR(100),
  p_Operacion VARCHAR(50), p_IDUsuario INT, p_IDTerminal INT, INOUT p_Mensaje VARCHAR(200), INOUT p_Procesado VARCHAR(5))
BEGIN
  DECLARE v_Op VARCHAR(50) DEFAULT UPPER(TRIM(IFNULL(p_Operacion, '')));
  SET p_Procesado = 'False';
  IF v_Op NOT IN ('INS', 'UPD', 'DEL') THEN
    SET p_Mensaje = 'Operacion no valida!';
  ELSEIF v_Op IN ('UPD', 'DEL') AND NOT EXISTS (SELECT 1 FROM Sucursal WHERE IDEntidad = p_IDEntidad AND ID = p_ID) THEN
    SET p_Mensaje = 'El registro no existe!';
  ELSEIF v_Op = 'DEL' THEN
    IF EXISTS (SELECT 1 FROM Deposito WHERE IDEntidad = p_IDEntidad AND IDSucursal = p_ID) THEN
      SET p_Mensaje = 'La sucursal tiene depositos, no se puede eliminar!';
    ELSE
      DELETE FROM ConfiguracionesTPV WHERE IDEntidad = p_IDEntidad AND IDSucursal = p_ID;
      DELETE FROM Sucursal WHERE IDEntidad = p_IDEntidad AND ID = p_ID;
      SET p_Procesado = 'True', p_Mensaje = 'Registro eliminado!';
    END IF;
  ELSEIF NULLIF(TRIM(p_Descripcion), '') IS NULL THEN
    SET p_Mensaje = 'Debe ingresar una descripcion valida!';
  ELSEIF v_Op = 'INS' THEN
    IF p_ID IS NULL OR EXISTS (SELECT 1 FROM Sucursal WHERE IDEntidad = p_IDEntidad AND ID = p_ID) THEN
      SET p_ID = (SELECT IFNULL(MAX(ID), 0) + 1 FROM Sucursal WHERE IDEntidad = p_IDEntidad);
    END IF;
    INSERT INTO Sucursal (IDEntidad, ID, Descripcion, Codigo, Referencia, Direccion, Telefono, Estado)
    VALUES (p_IDEntidad, p_ID, TRIM(p_Descripcion), IFNULL(p_Codigo, ''), IFNULL(p_Referencia, ''),
            IFNULL(p_Direccion, ''), IFNULL(p_Telefono, ''), IFNULL(p_Estado, 1));
    INSERT IGNORE INTO ConfiguracionesTPV (IDEntidad, IDSucursal) VALUES (p_IDEntidad, p_ID);
    SET p_Procesado = 'True', p_Mensaje = 'Registro guardado!';
  ELSE
    UPDATE Sucursal SET Descripcion = TRIM(p_Descripcion), Codigo = IFNULL(p_Codigo, Codigo),
           Referencia = IFNULL(p_Referencia, Referencia), Direccion = IFNULL(p_Direccion, Direccion),
           Telefono = IFNULL(p_Telefono, Telefono), Estado = IFNULL(p_Estado, Estado)
     WHERE IDEntidad = p_IDEntidad AND ID = p_ID;
    SET p_Procesado = 'True', p_Mensaje = 'Registro guardado!';
  END IF;
END $$

-- frmDeposito, frmSucursalDeposito (RPC).
CREATE PROCEDURE SpDeposito(p_IDEntidad INT, p_ID INT, p_Descripcion VARCHAR(100), p_Estado TINYINT, p_IDSucursal INT,
  p_Operacion VARCHAR(50), p_IDUsuario INT, p_IDTerminal INT, INOUT p_Mensaje VARCHAR(200), INOUT p_Procesado VARCHAR(5))
BEGIN
  DECLARE v_Op VARCHAR(50) DEFAULT UPPER(TRIM(IFNULL(p_Operacion, '')));
  SET p_Procesado = 'False';
  IF v_Op NOT IN ('INS', 'UPD', 'DEL') THEN
    SET p_Mensaje = 'Operacion no valida!';
  ELSEIF v_Op IN ('UPD', 'DEL') AND NOT EXISTS (SELECT 1 FROM Deposito WHERE IDEntidad = p_IDEntidad AND ID = p_ID) THEN
    SET p_Mensaje = 'El registro no existe!';
  ELSEIF v_Op = 'DEL' THEN
    IF EXISTS (SELECT 1 FROM Terminal WHERE IDEntidad = p_IDEntidad AND IDDeposito = p_ID) THEN
      SET p_Mensaje = 'El deposito esta asignado a una terminal, no se puede eliminar!';
    ELSE
      DELETE FROM Deposito WHERE IDEntidad = p_IDEntidad AND ID = p_ID;
      SET p_Procesado = 'True', p_Mensaje = 'Registro eliminado!';
    END IF;
  ELSEIF NULLIF(TRIM(p_Descripcion), '') IS NULL THEN
    SET p_Mensaje = 'Debe ingresar una descripcion valida!';
  ELSEIF NOT EXISTS (SELECT 1 FROM Sucursal WHERE IDEntidad = p_IDEntidad AND ID = p_IDSucursal) THEN
    SET p_Mensaje = 'Seleccione una sucursal valida!';
  ELSEIF v_Op = 'INS' THEN
    IF p_ID IS NULL OR EXISTS (SELECT 1 FROM Deposito WHERE IDEntidad = p_IDEntidad AND ID = p_ID) THEN
      SET p_ID = (SELECT IFNULL(MAX(ID), 0) + 1 FROM Deposito WHERE IDEntidad = p_IDEntidad);
    END IF;
    INSERT INTO Deposito (IDEntidad, ID, IDSucursal, Descripcion, Estado)
    VALUES (p_IDEntidad, p_ID, p_IDSucursal, TRIM(p_Descripcion), IFNULL(p_Estado, 1));
    SET p_Procesado = 'True', p_Mensaje = 'Registro guardado!';
  ELSE
    UPDATE Deposito SET Descripcion = TRIM(p_Descripcion), IDSucursal = p_IDSucursal, Estado = IFNULL(p_Estado, Estado)
     WHERE IDEntidad = p_IDEntidad AND ID = p_ID;
    SET p_Procesado = 'True', p_Mensaje = 'Registro guardado!';
  END IF;
END $$

DELIMITER ;
