DELIMITER //
CREATE OR REPLACE PROCEDURE Spbuscanotapendiente()
BEGIN
  -- sales notes still pending (not yet sent to invoicing)
  SELECT n.numint, n.fecha, n.iso, n.nombre, n.tipdoc, t.descrip
  FROM nota n LEFT JOIN tipodoc t ON t.doc = n.doc
  WHERE n.estado = 'PENDIENTE'
  ORDER BY n.numint;
END //
DELIMITER ;
