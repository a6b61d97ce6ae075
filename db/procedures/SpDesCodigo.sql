DELIMITER //
CREATE OR REPLACE PROCEDURE SpDesCodigo(IN p_xbusq VARCHAR(16))
BEGIN
  SELECT codigo, descrip FROM productos WHERE codigo = TRIM(p_xbusq);
END //
DELIMITER ;
