DELIMITER //
CREATE OR REPLACE PROCEDURE SpCalculoFob(IN p_mnum INT, IN p_cla VARCHAR(2), IN p_xajustar DECIMAL(18,2), OUT p_fob DECIMAL(18,2))
BEGIN
  -- total of the items of a declaration: FOB for clause 2 (FOB), else CIF where the items carry it
  -- (their FOB where they do not); the difference still to adjust is kept in the header
  SELECT ROUND(IFNULL(SUM(IF(p_cla = '2', fobite, IF(ciftot > 0, ciftot, fobite))), 0), 2) INTO p_fob
  FROM zetadet WHERE numint = p_mnum;
  UPDATE zeta SET ajuste = IFNULL(p_xajustar, 0) WHERE numint = p_mnum;
  SELECT p_fob AS fob;
END //
DELIMITER ;
