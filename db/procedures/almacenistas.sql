DELIMITER //
CREATE OR REPLACE PROCEDURE almacenistas()
BEGIN
  SELECT codigo, descrip FROM almacenistas ORDER BY codigo;
END //
DELIMITER ;
