-- VELLETEC: the program's own database, written in MariaDB SQL from what the code sends and reads
-- back. The SQL Server stand-in (stubs/SqlServer) loads 002_VELLETEC/db/*.sql in name order into
-- database VELLETEC. Files 01_*: conventions, shared tables, access, terminals, users,
-- branches, settings, voucher types, taxes, currencies, print forms, demo data.
--
-- CONVENTIONS (for every file)
-- 1. Files: one per area. 01_* (base), 02_* (products, stock, purchases), 03_*
--    (sales, cash), 04_* (reports), 09_* views and demo data that need all of them. Each file loads
--    cleanly, in order, on a fresh database (no DROP, no IF EXISTS needed); routines are written
--    between DELIMITER $$ and DELIMITER ;. A table belongs to the area (file) that writes it; the
--    others only read it. A view can only use tables of files loaded before it; a procedure may
--    use any table (MariaDB resolves them when it runs).
-- 2. Names: objects and columns are spelled as the code spells them (the server ignores case;
--    accents and ñ stay: TamañoLetra). Views return the column names the code reads; names with
--    spaces, dots or dashes in backquotes (`Suc-Dep`, `T. Comp.`).
-- 3. IDEntidad: every table and view has IDEntidad INT NOT NULL, first in the key of master
--    data (PRIMARY KEY (IDEntidad, ID)); IDs are numbered per entity (the screens propose
--    Max(ID)+1 Where IDEntidad=n); documents key on IDTransaccion (5). Every view keeps the
--    IDEntidad column (the client sends no main-database SQL without "IDEntidad=").
--    System catalogs shared by all entities keep IDEntidad 0
--    (TablasPrincipales, ReporteTPV, FormularioTPV, FormularioTPVControl, PlataformaCobranza).
-- 4. Types: ids INT (never BIGINT in a view: keys loaded into a combo and values loaded into it
--    must be the same .NET type; plain columns and IFNULL(intcol, 0) stay INT, arithmetic and
--    CAST turn into BIGINT); flags BIT(1) NOT NULL with a default (the code compares them with
--    True/False, so never TINYINT; the stand-in sends TINYINT(1) columns as bit, so never use it
--    for numbers); a computed flag in a view is FBit(expr), also around IFNULL(bitcol, 1), which
--    MariaDB types DECIMAL; money DECIMAL(18,2);
--    quantities DECIMAL(18,3); rates, factors and percentages DECIMAL(18,4); dates DATETIME;
--    text VARCHAR(n) NOT NULL DEFAULT '' (NULL only where the code tests IsDBNull); images and
--    files LONGBLOB NULL; colours INT (ARGB, may be negative).
-- 5. IDTransaccion: every document (ticket, sale, purchase, cash register, receipt, movement,
--    expense ...) gets a new number from table Transaccion, unique across entities:
--      INSERT INTO Transaccion(IDEntidad, IDOperacion, IDUsuario, IDSucursal, IDDeposito, IDTerminal)
--      VALUES (...);  SET v_IDTransaccion = LAST_INSERT_ID();
--    Document tables key on IDTransaccion (and still carry IDEntidad); DetalleImpuesto and the
--    payment tables hang off it.
-- 6. Procedures: a parameter p_<Name> for every @<Name> any caller sends (the stand-in matches
--    names case-insensitively, in any order, and passes NULL for those left out), so read each
--    with IFNULL(p_X, default); for text, NULLIF(TRIM(p_X), '') treats '' as not given.
--    Parameter types: INT for ids and counts; TINYINT for flags (the stand-in turns 'True'/'False'
--    into 1/0); DECIMAL for amounts; DATETIME for dates; VARCHAR for text and for values whose
--    spelling varies ('TRUE', 'Cursiva'). The stand-in refuses a call that names a parameter the
--    procedure lacks: every RPC call adds @IDEntidad, and with Auditoria also @IDUsuario and
--    @IDTerminal, so declare p_IDEntidad everywhere and p_IDUsuario, p_IDTerminal where they may
--    come.
-- 7. @Operacion: p_Operacion VARCHAR(50), compared with UPPER(TRIM(p_Operacion)) against the
--    names the code sends ('INS', 'UPD', 'DEL', 'ANULAR', 'PAPEL' ...); any other value is refused
--    with a message.
-- 8. Status. Called in a batch (Exec SpX @a=.., as CSistema.ExecuteToDataTable sends it): end
--    with ONE result row: SELECT v_Procesado AS Procesado, v_Mensaje AS Mensaje [, new IDs]
--    where v_Procesado is a variable declared BIT(1) (so the column is a bit). Called by RPC
--    (CSistema.ExecuteStoreProcedure): declare INOUT p_Mensaje VARCHAR(200) and INOUT
--    p_Procesado VARCHAR(5) (INOUT p_IDTransaccionSalida VARCHAR(50) where the caller reads it)
--    and set them; the client counts the call as done when rows affected > 0. MariaDB reports
--    for a CALL the SUM of the row counts of its statements, and a SELECT ... INTO counts the
--    rows it read (the stand-in's connector counts an UPDATE's matched rows). So in a procedure
--    called by RPC: read values with SET v = (SELECT ...) or IF EXISTS (...), never
--    SELECT ... INTO; check first and refuse without writing anything; on success write at
--    least one row. A procedure called both ways sets the INOUT parameters and also ends with
--    the SELECT. Messages are short Spanish texts for a message box.
-- 9. Values arrive as the stand-in converts them (stubs/SqlServer/Translator.cs, Convert): '' for a number is NULL,
--    'True'/'False' are 1/0, dates 'yyyyMMdd[ H:m:s]' become DATETIME.
-- 10. Shared data: the numbers every entity gets (branch 1, depot 1, terminal 1, user admin,
--    taxes, currencies, operations, voucher types ...) are listed at the top of 01_60_entidad.sql;
--    voucher numbering from a point of issue (PuntoExpedicion.ProximoNumero) at the top of
--    01_30_comprobantes.sql.

DELIMITER $$

-- A computed boolean with the BIT type (the stand-in also maps Convert(bit, x) / Cast(x As Bit) here).
CREATE FUNCTION FBit(v INT) RETURNS BIT(1) DETERMINISTIC RETURN v $$

DELIMITER ;

-- Document numbers (convention 5).
CREATE TABLE Transaccion (
  IDTransaccion INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  IDEntidad INT NOT NULL,
  IDOperacion INT NULL,
  IDUsuario INT NULL,
  IDSucursal INT NULL,
  IDDeposito INT NULL,
  IDTerminal INT NULL,
  Fecha DATETIME NOT NULL DEFAULT CURRENT_TIMESTAMP,
  KEY (IDEntidad)
);

-- Audit log (CSeguridad.RegistrarSuceso, logins).
CREATE TABLE LogSuceso (
  IDEntidad INT NOT NULL,
  ID INT NOT NULL AUTO_INCREMENT,
  Fecha DATETIME NOT NULL DEFAULT CURRENT_TIMESTAMP,
  IDUsuario INT NULL,
  IDTerminal INT NULL,
  Operacion VARCHAR(50) NOT NULL DEFAULT '',
  Tabla VARCHAR(100) NOT NULL DEFAULT '',
  PRIMARY KEY (ID),
  KEY (IDEntidad)
);

-- Tables CData.CargarTablas downloads into vgData (Sp = 1: Tabla is a procedure to Exec).
CREATE TABLE TablasPrincipales (
  IDEntidad INT NOT NULL DEFAULT 0,
  Tabla VARCHAR(100) NOT NULL,
  NombreTabla VARCHAR(100) NOT NULL,
  Descripcion VARCHAR(100) NOT NULL DEFAULT '',
  OrderBy VARCHAR(100) NOT NULL DEFAULT '',
  Sp BIT(1) NOT NULL DEFAULT 0,
  PRIMARY KEY (IDEntidad, Tabla)
);

INSERT INTO TablasPrincipales (Tabla, NombreTabla, Descripcion, OrderBy) VALUES
  ('VSucursal', 'VSucursal', 'Sucursales', 'ID'),
  ('VImpuesto', 'VImpuesto', 'Impuestos', 'ID'),
  ('VMoneda', 'VMoneda', 'Monedas', 'ID'),
  ('VTipoComprobante', 'VTipoComprobante', 'Tipos de comprobante', 'ID'),
  ('VFormularioImpresionTerminal', 'VFormularioImpresionTerminal', 'Impresoras', ''),
  ('VAccesoEspecificoPerfil', 'VAccesoEspecificoPerfil', 'Accesos', ''),
  ('VDetalleActividad', 'VDetalleActividad', 'Actividades', '');

-- Import scripts (CSistema.ObtenerIDImportacionDatos inserts ID, Descripcion, Scrip only).
CREATE TABLE ImportarDatos (
  IDEntidad INT NOT NULL DEFAULT 0,
  ID INT NOT NULL,
  Descripcion VARCHAR(200) NOT NULL DEFAULT '',
  Scrip TEXT NULL,
  PRIMARY KEY (ID)
);

DELIMITER $$

-- CSistema.NuevaTransaccion: a new document number, read back as column IDTransaccion.
CREATE PROCEDURE SpTransaccion(
  p_IDEntidad INT, p_IDUsuario INT, p_IDSucursal INT, p_IDDeposito INT, p_IDTerminal INT,
  p_IDOperacion INT, INOUT p_Mensaje VARCHAR(200), INOUT p_Procesado VARCHAR(5),
  INOUT p_IDTransaccion INT)
BEGIN
  INSERT INTO Transaccion (IDEntidad, IDOperacion, IDUsuario, IDSucursal, IDDeposito, IDTerminal)
  VALUES (IFNULL(p_IDEntidad, (SELECT IFNULL(MIN(IDEntidad), 0) FROM Entidad)), p_IDOperacion,
          p_IDUsuario, p_IDSucursal, p_IDDeposito, p_IDTerminal);
  SET p_IDTransaccion = LAST_INSERT_ID(), p_Mensaje = 'Registro guardado', p_Procesado = 'True';
  SELECT FBit(1) AS Procesado, p_Mensaje AS Mensaje, p_IDTransaccion AS IDTransaccion;
END $$

-- CSeguridad.RegistrarSuceso (RPC with Auditoria).
CREATE PROCEDURE SpLogSuceso(p_IDEntidad INT, p_IDUsuario INT, p_IDTerminal INT,
  p_Operacion VARCHAR(50), p_Tabla VARCHAR(100))
BEGIN
  INSERT INTO LogSuceso (IDEntidad, IDUsuario, IDTerminal, Operacion, Tabla)
  VALUES (IFNULL(p_IDEntidad, 0), p_IDUsuario, p_IDTerminal, IFNULL(p_Operacion, ''), IFNULL(p_Tabla, ''));
END $$

DELIMITER ;
