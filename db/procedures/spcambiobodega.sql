DELIMITER //
CREATE OR REPLACE PROCEDURE spcambiobodega(IN p_zeta VARCHAR(17), IN p_bodega INT)
BEGIN
  -- moves the balance of a zeta to another warehouse, joining it to what that warehouse has of it
  DECLARE v_id INT;
  IF NOT EXISTS (SELECT 1 FROM saldos WHERE zeta = TRIM(p_zeta)) THEN
    SIGNAL SQLSTATE '45000' SET MESSAGE_TEXT = 'Zeta no existe';
  END IF;
  IF NOT EXISTS (SELECT 1 FROM modulo WHERE bodega = p_bodega) THEN
    SIGNAL SQLSTATE '45000' SET MESSAGE_TEXT = 'Bodega no existe';
  END IF;
  SET @mov_tipo = 'CAMBIO BODEGA', @mov_doc = TRIM(p_zeta);
  SELECT id INTO v_id FROM saldos WHERE zeta = TRIM(p_zeta) AND bodega = p_bodega;
  IF v_id IS NULL THEN
    UPDATE saldos SET bodega = p_bodega WHERE zeta = TRIM(p_zeta) ORDER BY saldofis DESC LIMIT 1;
    SELECT id INTO v_id FROM saldos WHERE zeta = TRIM(p_zeta) AND bodega = p_bodega;
  END IF;
  UPDATE saldos t JOIN (SELECT SUM(saldoini) si, SUM(saldodoc) sd, SUM(saldofis) sf FROM saldos
                        WHERE zeta = TRIM(p_zeta) AND id <> v_id) o
    SET t.saldoini = t.saldoini + o.si, t.saldodoc = t.saldodoc + o.sd, t.saldofis = t.saldofis + o.sf
  WHERE t.id = v_id AND o.sf IS NOT NULL;
  DELETE FROM saldos WHERE zeta = TRIM(p_zeta) AND id <> v_id;
  SET @mov_tipo = NULL, @mov_doc = NULL;
END //
DELIMITER ;
