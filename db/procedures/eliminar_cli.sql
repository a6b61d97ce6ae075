DELIMITER //
CREATE OR REPLACE PROCEDURE eliminar_cli(IN p_xcod INT)
BEGIN
  DELETE FROM clientes WHERE codigo = p_xcod;
END //
DELIMITER ;
