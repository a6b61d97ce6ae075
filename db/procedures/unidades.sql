DELIMITER //
CREATE OR REPLACE PROCEDURE unidades()
BEGIN
  SELECT codigo, descrip, sigla FROM unidades ORDER BY descrip;
END //
DELIMITER ;
