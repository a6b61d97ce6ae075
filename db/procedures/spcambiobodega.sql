DELIMITER //
CREATE OR REPLACE PROCEDURE spcambiobodega(IN p_zeta VARCHAR(17), IN p_bodega INT)
BEGIN
  -- moves to another warehouse the balances of a document (its number as frmCambioBodega takes it, 506-17-123456:
  -- all its items) or of one zeta, joining each zeta to what that warehouse has of it
  DECLARE v_zeta VARCHAR(17);
  DECLARE v_id INT;
  DECLARE v_fin INT DEFAULT 0;
  DECLARE c CURSOR FOR SELECT DISTINCT zeta FROM saldos WHERE zeta = TRIM(p_zeta) OR zeta LIKE CONCAT(TRIM(p_zeta), '-%');
  DECLARE CONTINUE HANDLER FOR NOT FOUND SET v_fin = 1;
  IF NOT EXISTS (SELECT 1 FROM saldos WHERE zeta = TRIM(p_zeta) OR zeta LIKE CONCAT(TRIM(p_zeta), '-%')) THEN
    SIGNAL SQLSTATE '45000' SET MESSAGE_TEXT = 'Zeta no existe';
  END IF;
  IF NOT EXISTS (SELECT 1 FROM modulo WHERE bodega = p_bodega) THEN
    SIGNAL SQLSTATE '45000' SET MESSAGE_TEXT = 'Bodega no existe';
  END IF;
  SET @mov_tipo = 'CAMBIO BODEGA', @mov_doc = TRIM(p_zeta);
  OPEN c;
  zetas: LOOP
    FETCH c INTO v_zeta;
    IF v_fin THEN LEAVE zetas; END IF;
    SET v_id = (SELECT id FROM saldos WHERE zeta = v_zeta AND bodega = p_bodega);
    IF v_id IS NULL THEN
      UPDATE saldos SET bodega = p_bodega WHERE zeta = v_zeta ORDER BY saldofis DESC LIMIT 1;
      SET v_id = (SELECT id FROM saldos WHERE zeta = v_zeta AND bodega = p_bodega);
    END IF;
    UPDATE saldos t JOIN (SELECT SUM(saldoini) si, SUM(saldodoc) sd, SUM(saldofis) sf FROM saldos
                          WHERE zeta = v_zeta AND id <> v_id) o
      SET t.saldoini = t.saldoini + o.si, t.saldodoc = t.saldodoc + o.sd, t.saldofis = t.saldofis + o.sf
    WHERE t.id = v_id AND o.sf IS NOT NULL;
    DELETE FROM saldos WHERE zeta = v_zeta AND id <> v_id;
  END LOOP;
  CLOSE c;
  SET @mov_tipo = NULL, @mov_doc = NULL;
END //
DELIMITER ;
