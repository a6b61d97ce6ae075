DELIMITER //
CREATE OR REPLACE PROCEDURE via_transportes()
BEGIN
  SELECT codigo, descrip FROM via_transporte ORDER BY descrip;
END //
DELIMITER ;
