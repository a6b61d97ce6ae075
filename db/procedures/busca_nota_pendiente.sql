DELIMITER //
CREATE OR REPLACE PROCEDURE busca_nota_pendiente()
BEGIN
  -- sales notes not yet invoiced: pending, or sent to invoicing and not yet visaed
  SELECT n.numint, n.fecha, n.iso, n.nombre, n.tipdoc, n.tipdoc AS tipodoc, t.descrip, n.estado, n.numdoc
  FROM nota n LEFT JOIN tipodoc t ON t.doc = n.doc
  WHERE n.estado IN ('PENDIENTE', 'EN FACTURACION')
  ORDER BY n.numint;
END //
DELIMITER ;
