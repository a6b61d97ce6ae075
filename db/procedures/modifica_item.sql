DELIMITER //
CREATE OR REPLACE PROCEDURE modifica_item(IN p_xnum INT, IN p_xitem INT, IN p_fob DECIMAL(18,2), IN p_xcif DECIMAL(18,2), IN p_mcifuni DECIMAL(18,4))
BEGIN
  -- corrects the FOB and CIF values of an item
  UPDATE zetadet SET fobite = IFNULL(p_fob, fobite), ciftot = IFNULL(p_xcif, ciftot), cifuni = IFNULL(p_mcifuni, cifuni)
  WHERE numint = p_xnum AND numite = p_xitem;
  IF ROW_COUNT() = 0 AND NOT EXISTS (SELECT 1 FROM zetadet WHERE numint = p_xnum AND numite = p_xitem) THEN
    SIGNAL SQLSTATE '45000' SET MESSAGE_TEXT = 'Item no existe';
  END IF;
END //
DELIMITER ;
