DELIMITER //
CREATE OR REPLACE PROCEDURE SpAjustarZeta(IN p_numint INT, IN p_ajustar DECIMAL(18,2))
BEGIN
  -- puts a rounding difference of the CIF on the item with the largest CIF of the declaration
  DECLARE v_item INT;
  SELECT numite INTO v_item FROM zetadet WHERE numint = p_numint ORDER BY ciftot DESC, numite LIMIT 1;
  IF v_item IS NULL THEN
    SIGNAL SQLSTATE '45000' SET MESSAGE_TEXT = 'Documento sin items';
  END IF;
  UPDATE zetadet SET cifuni = IF(cant > 0, ROUND((ciftot + IFNULL(p_ajustar, 0)) / cant, 4), cifuni),
    ciftot = ciftot + IFNULL(p_ajustar, 0)
  WHERE numint = p_numint AND numite = v_item;
  UPDATE zeta SET ajuste = 0 WHERE numint = p_numint;
END //
DELIMITER ;
