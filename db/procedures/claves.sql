DELIMITER //
CREATE OR REPLACE PROCEDURE claves(IN p_codigo INT)
BEGIN
  SELECT * FROM vendedor WHERE codigo = p_codigo;
END //
DELIMITER ;
