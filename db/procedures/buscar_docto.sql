DELIMITER //
CREATE OR REPLACE PROCEDURE buscar_docto()
BEGIN
  -- invoices ready to be sent to approval (made, or sent back after a rejection)
  SELECT f.numdoc, f.fechadoc, f.estado, f.nombre, f.tipdoc, f.numint, f.fecha, f.iso, f.fechavis, f.doc
  FROM factura f WHERE f.estado IN ('EN FACTURACION', 'RECHAZADO')
  ORDER BY f.numdoc;
END //
DELIMITER ;
