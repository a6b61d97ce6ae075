DELIMITER //
CREATE OR REPLACE PROCEDURE SpCambioTraspaso(IN p_tipo VARCHAR(3), IN p_zeta VARCHAR(17))
BEGIN
  -- changes the document type (103 or 506) of a zeta entered by transfer: its code starts with it
  DECLARE v_nueva VARCHAR(17) DEFAULT CONCAT(TRIM(p_tipo), SUBSTRING(TRIM(p_zeta), 4));
  IF TRIM(p_tipo) NOT REGEXP '^[0-9]{3}$' THEN
    SIGNAL SQLSTATE '45000' SET MESSAGE_TEXT = 'Tipo de traspaso no valido';
  END IF;
  IF NOT EXISTS (SELECT 1 FROM saldos WHERE zeta = TRIM(p_zeta)) THEN
    SIGNAL SQLSTATE '45000' SET MESSAGE_TEXT = 'Zeta no existe';
  END IF;
  SET @mov_tipo = 'CAMBIO TIPO', @mov_doc = v_nueva;
  UPDATE saldos SET zeta = v_nueva, tipdoc = CAST(TRIM(p_tipo) AS INT) WHERE zeta = TRIM(p_zeta);
  UPDATE inventario_mod SET zeta = v_nueva WHERE zeta = TRIM(p_zeta);
  UPDATE tras_descriptor SET codigo = v_nueva WHERE codigo = TRIM(p_zeta);
  SET @mov_tipo = NULL, @mov_doc = NULL;
END //
DELIMITER ;
