DELIMITER //
CREATE OR REPLACE PROCEDURE SPdetallezeta(IN p_i_Numint INT, IN p_i_Tipdoc INT, IN p_xcodusu VARCHAR(16), IN p_xumed VARCHAR(5), IN p_mcan DECIMAL(18,2), IN p_xtotcif DECIMAL(18,2), IN p_xcifuni DECIMAL(18,4), IN p_mfob DECIMAL(18,2), IN p_mset DECIMAL(9,3), IN p_xboddes INT, IN p_xshime VARCHAR(20), IN p_npart VARCHAR(16), IN p_i_Codara VARCHAR(8), IN p_msg VARCHAR(200))
BEGIN
  -- adds an item (a product of the catalogue) to an entry declaration, opening the declaration when
  -- it is new; a declaration already sent to approval takes no more items
  DECLARE v_item INT;
  DECLARE v_estado VARCHAR(30);
  IF NOT EXISTS (SELECT 1 FROM productos WHERE codigo = TRIM(p_xcodusu)) THEN
    SIGNAL SQLSTATE '45000' SET MESSAGE_TEXT = 'Código Producto No Existe';
  END IF;
  IF NOT EXISTS (SELECT 1 FROM zeta WHERE numint = p_i_Numint) THEN
    INSERT INTO zeta (numint, tipdoc, fecha, boddes, rutusu, digver)
    SELECT p_i_Numint, IFNULL(p_i_Tipdoc, 101), NOW(), IFNULL(p_xboddes, 0), IFNULL(MIN(rut), 0), IFNULL(MIN(digv), '') FROM datos_emp;
  END IF;
  SELECT estado INTO v_estado FROM zeta WHERE numint = p_i_Numint;
  IF v_estado IN ('ENVIADO', 'VISADO', 'TERMINADO') THEN
    SIGNAL SQLSTATE '45000' SET MESSAGE_TEXT = 'Documento Ha sido Enviado a Visar';
  END IF;
  SELECT IFNULL(MAX(numite), 0) + 1 INTO v_item FROM zetadet WHERE numint = p_i_Numint;
  INSERT INTO zetadet (numint, numite, codprodint, descrip, unimed, umed, cant, can_arancelaria, fobite, ciftot, cifuni,
    uniporset, boddes, shime, npart, codara)
  SELECT p_i_Numint, v_item, p.codigo, p.descrip, IFNULL(p_xumed, ''), p.umed, IFNULL(p_mcan, 0), IFNULL(p_mcan, 0),
    IFNULL(p_mfob, 0), IFNULL(p_xtotcif, 0),
    IF(IFNULL(p_xcifuni, 0) = 0 AND IFNULL(p_mcan, 0) > 0, ROUND(IFNULL(p_xtotcif, 0) / p_mcan, 4), IFNULL(p_xcifuni, 0)),
    IFNULL(p_mset, p.uporset), IFNULL(p_xboddes, 0), IFNULL(p_xshime, ''), IFNULL(NULLIF(TRIM(p_npart), ''), p.npart),
    IFNULL(NULLIF(TRIM(p_i_Codara), ''), p.codara)
  FROM productos p WHERE p.codigo = TRIM(p_xcodusu);
END //
DELIMITER ;
