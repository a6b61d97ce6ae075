DELIMITER //
CREATE OR REPLACE PROCEDURE SpBorraTraspaso(IN p_zeta VARCHAR(17))
BEGIN
  -- deletes a zeta entered by mistake, while none of it has left or been committed
  IF NOT EXISTS (SELECT 1 FROM saldos WHERE zeta = TRIM(p_zeta)) THEN
    SIGNAL SQLSTATE '45000' SET MESSAGE_TEXT = 'Zeta no existe';
  END IF;
  IF EXISTS (SELECT 1 FROM saldos WHERE zeta = TRIM(p_zeta) AND (saldofis < saldoini OR saldodoc < saldoini)) THEN
    SIGNAL SQLSTATE '45000' SET MESSAGE_TEXT = 'Zeta tiene movimientos, no es posible eliminar';
  END IF;
  SET @mov_tipo = 'ELIMINADO', @mov_doc = TRIM(p_zeta);
  DELETE FROM saldos WHERE zeta = TRIM(p_zeta);
  DELETE FROM inventario_mod WHERE zeta = TRIM(p_zeta);
  DELETE FROM tras_descriptor WHERE codigo = TRIM(p_zeta);
  SET @mov_tipo = NULL, @mov_doc = NULL;
END //
DELIMITER ;
