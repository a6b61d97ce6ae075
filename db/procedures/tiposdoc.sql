DELIMITER //
CREATE OR REPLACE PROCEDURE tiposdoc(IN p_doc INT)
BEGIN
  -- the document types of a menu group (1 entries, 2 sales, 3 other exits)
  SELECT codigo, descrip, impuesto, origen, destino, doc, venta, tipo FROM tipodoc WHERE tipo = p_doc ORDER BY codigo, doc;
END //
DELIMITER ;
