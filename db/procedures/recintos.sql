DELIMITER //
CREATE OR REPLACE PROCEDURE recintos()
BEGIN
  SELECT codigo, descrip FROM recintos ORDER BY descrip;
END //
DELIMITER ;
