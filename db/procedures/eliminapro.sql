DELIMITER //
CREATE OR REPLACE PROCEDURE eliminapro(IN p_mcod INT)
BEGIN
  DELETE FROM proveedores WHERE codigo = p_mcod;
END //
DELIMITER ;
