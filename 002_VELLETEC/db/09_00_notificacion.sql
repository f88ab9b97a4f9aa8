-- Notifications (frmNotificaciones): products that control stock and have none left, or less
-- than none, in a depot. Loaded after the 02_* files, whose Producto and ExistenciaDeposito it reads.

CREATE VIEW VNotificacion AS
  SELECT E.IDEntidad, IF(E.Existencia < 0, 'EXISTENCIA NEGATIVA', 'SIN EXISTENCIA') AS Notificacion, P.Referencia,
         P.Descripcion AS Producto, D.Descripcion AS Deposito, E.Existencia, E.IDProducto, E.IDDeposito
  FROM ExistenciaDeposito E
  JOIN Producto P ON P.IDEntidad = E.IDEntidad AND P.ID = E.IDProducto
  JOIN Deposito D ON D.IDEntidad = E.IDEntidad AND D.ID = E.IDDeposito
  WHERE P.ControlarExistencia = 1 AND P.Estado = 1 AND E.Existencia <= 0;
