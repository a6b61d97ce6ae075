DELIMITER //
CREATE OR REPLACE PROCEDURE SpDatocabecera(IN p_mnum INT, IN p_tfob DECIMAL(18,2), IN p_mseguro DECIMAL(18,2), IN p_mflete DECIMAL(18,2), IN p_mtocif DECIMAL(18,2), IN p_factor DECIMAL(30,18), IN p_clausula CHAR(1))
BEGIN
  -- stores FOB, freight, insurance, CIF and clause of a declaration and spreads the CIF over its
  -- items: with a factor, each item's CIF is its FOB times the factor; without one (CIF clause)
  -- each item's FOB is its share of the total FOB
  IF NOT EXISTS (SELECT 1 FROM zeta WHERE numint = p_mnum) THEN
    SIGNAL SQLSTATE '45000' SET MESSAGE_TEXT = 'Documento No existe';
  END IF;
  UPDATE zeta SET valfob = IFNULL(p_tfob, 0), valseg = IFNULL(p_mseguro, 0), valfle = IFNULL(p_mflete, 0),
    valcifus = IFNULL(p_mtocif, 0), factor = IFNULL(p_factor, 0), tipcla = IFNULL(p_clausula, tipcla)
  WHERE numint = p_mnum;
  IF IFNULL(p_factor, 0) > 0 THEN
    UPDATE zetadet SET ciftot = ROUND(fobite * p_factor, 2),
      cifuni = IF(cant > 0, ROUND(fobite * p_factor / cant, 4), 0)
    WHERE numint = p_mnum;
  ELSEIF IFNULL(p_mtocif, 0) > 0 THEN
    UPDATE zetadet SET fobite = ROUND(ciftot * p_tfob / p_mtocif, 2), cifuni = IF(cant > 0, ROUND(ciftot / cant, 4), 0)
    WHERE numint = p_mnum;
  END IF;
END //
DELIMITER ;
