DELIMITER //
CREATE OR REPLACE PROCEDURE detalleorg(IN p_numint INT)
BEGIN
  SELECT id, numint, item, codigo, descrip, tipo, numero, fecha, declara, glosa FROM zetaorg WHERE numint = p_numint ORDER BY item, id;
END //
DELIMITER ;
