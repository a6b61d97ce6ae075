DELIMITER //
CREATE OR REPLACE PROCEDURE Buscar_recintos(IN p_codigo VARCHAR(4), IN p_bodega INT)
BEGIN
  -- the precinct of that code, or of the warehouse given
  SELECT r.codigo, r.descrip FROM recintos r
  WHERE r.codigo = p_codigo OR (p_codigo IS NULL AND r.codigo = (SELECT m.codubimall FROM modulo m WHERE m.bodega = p_bodega));
END //
DELIMITER ;
