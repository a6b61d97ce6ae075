DELIMITER //
CREATE OR REPLACE PROCEDURE elimina_modulo(IN p_xbod INT)
BEGIN
  IF EXISTS (SELECT 1 FROM saldos WHERE bodega = p_xbod) THEN
    SIGNAL SQLSTATE '45000' SET MESSAGE_TEXT = 'No es Posible Eliminar N° Bodega Registra Productos';
  END IF;
  DELETE FROM modulo WHERE bodega = p_xbod;
END //
DELIMITER ;
