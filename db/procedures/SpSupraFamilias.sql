DELIMITER //
CREATE OR REPLACE PROCEDURE SpSupraFamilias()
BEGIN
  SELECT codigo, descrip FROM suprafamilia ORDER BY descrip;
END //
DELIMITER ;
