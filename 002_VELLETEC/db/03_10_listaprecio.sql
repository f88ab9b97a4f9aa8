-- Sales, price lists (conventions in 01_00_convenciones.sql). The prices of each list are
-- 02_10_productos.sql's ProductoListaPrecio (IDListaPrecio); list 1 is the list of 02_90_demo.sql's prices.
-- Predeterminado marks the list a new ticket takes when neither the customer nor the branch
-- settings (ConfiguracionesTPV.ListaSeleccionada) name one.

CREATE TABLE ListaPrecio (
  IDEntidad INT NOT NULL,
  ID INT NOT NULL,
  Descripcion VARCHAR(100) NOT NULL DEFAULT '',
  Referencia VARCHAR(50) NOT NULL DEFAULT '',
  IDSucursal INT NULL,
  Estado BIT(1) NOT NULL DEFAULT 1,
  Predeterminado BIT(1) NOT NULL DEFAULT 0,
  PRIMARY KEY (IDEntidad, ID)
);

CREATE VIEW VListaPrecio AS
  SELECT L.IDEntidad, L.ID, L.Descripcion, L.Referencia, L.Referencia AS Ref, L.IDSucursal,
         IFNULL(S.Descripcion, '') AS Sucursal, L.Estado, L.Predeterminado
  FROM ListaPrecio L LEFT JOIN Sucursal S ON S.IDEntidad = L.IDEntidad AND S.ID = L.IDSucursal;

DELIMITER $$

-- frmListPrecio (RPC).
CREATE PROCEDURE SpListaPrecio(p_IDEntidad INT, p_ID INT, p_Descripcion VARCHAR(100), p_Referencia VARCHAR(50),
  p_Estado TINYINT, p_IDSucursal INT, p_Predeterminado TINYINT, p_Operacion VARCHAR(50), p_IDUsuario INT,
  p_IDTerminal INT, INOUT p_Mensaje VARCHAR(200), INOUT p_Procesado VARCHAR(5))
BEGIN
  DECLARE v_Op VARCHAR(50) DEFAULT UPPER(TRIM(IFNULL(p_Operacion, '')));
  SET p_Procesado = 'False', p_IDSucursal = NULLIF(p_IDSucursal, 0);
  IF v_Op NOT IN ('INS', 'UPD', 'DEL') THEN
    SET p_Mensaje = 'Operacion no valida!';
  ELSEIF v_Op IN ('UPD', 'DEL') AND NOT EXISTS (SELECT 1 FROM ListaPrecio WHERE IDEntidad = p_IDEntidad AND ID = p_ID) THEN
    SET p_Mensaje = 'El registro no existe!';
  ELSEIF v_Op = 'DEL' THEN
    IF EXISTS (SELECT 1 FROM Cliente WHERE IDEntidad = p_IDEntidad AND IDListaPrecio = p_ID) THEN
      SET p_Mensaje = 'La lista de precio esta asignada a clientes, no se puede eliminar!';
    ELSEIF EXISTS (SELECT 1 FROM ProductoListaPrecio WHERE IDEntidad = p_IDEntidad AND IDListaPrecio = p_ID) THEN
      SET p_Mensaje = 'La lista de precio tiene precios cargados, no se puede eliminar!';
    ELSE
      DELETE FROM ListaPrecio WHERE IDEntidad = p_IDEntidad AND ID = p_ID;
      SET p_Procesado = 'True', p_Mensaje = 'Registro eliminado!';
    END IF;
  ELSEIF NULLIF(TRIM(p_Descripcion), '') IS NULL THEN
    SET p_Mensaje = 'Debe ingresar una descripcion valida!';
  ELSEIF EXISTS (SELECT 1 FROM ListaPrecio WHERE IDEntidad = p_IDEntidad AND Descripcion = TRIM(p_Descripcion)
                   AND (v_Op = 'INS' OR ID <> p_ID)) THEN
    SET p_Mensaje = 'Ya existe una lista de precio con esa descripcion!';
  ELSE
    IF IFNULL(p_Predeterminado, 0) = 1 THEN
      UPDATE ListaPrecio SET Predeterminado = 0 WHERE IDEntidad = p_IDEntidad AND Predeterminado = 1;
    END IF;
    IF v_Op = 'INS' THEN
      IF p_ID IS NULL OR EXISTS (SELECT 1 FROM ListaPrecio WHERE IDEntidad = p_IDEntidad AND ID = p_ID) THEN
        SET p_ID = (SELECT IFNULL(MAX(ID), 0) + 1 FROM ListaPrecio WHERE IDEntidad = p_IDEntidad);
      END IF;
      INSERT INTO ListaPrecio (IDEntidad, ID, Descripcion, Referencia, IDSucursal, Estado, Predeterminado)
      VALUES (p_IDEntidad, p_ID, TRIM(p_Descripcion), IFNULL(p_Referencia, ''), p_IDSucursal, IFNULL(p_Estado, 1),
              IFNULL(p_Predeterminado, 0));
    ELSE
      UPDATE ListaPrecio SET Descripcion = TRIM(p_Descripcion), Referencia = IFNULL(p_Referencia, Referencia),
             IDSucursal = p_IDSucursal, Estado = IFNULL(p_Estado, Estado), Predeterminado = IFNULL(p_Predeterminado, Predeterminado)
       WHERE IDEntidad = p_IDEntidad AND ID = p_ID;
    END IF;
    SET p_Procesado = 'True', p_Mensaje = 'Registro guardado!';
  END IF;
END $$

DELIMITER ;
