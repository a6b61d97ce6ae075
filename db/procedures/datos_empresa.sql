DELIMITER //
CREATE OR REPLACE PROCEDURE datos_empresa(IN p_empresa INT)
BEGIN
  SELECT * FROM datos_emp WHERE p_empresa IS NULL OR rut = p_empresa ORDER BY rut;
END //
DELIMITER ;
