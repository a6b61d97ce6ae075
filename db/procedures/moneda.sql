DELIMITER //
CREATE OR REPLACE PROCEDURE moneda()
BEGIN
  SELECT codigo, descrip, sigla FROM monedas ORDER BY descrip;
END //
DELIMITER ;
