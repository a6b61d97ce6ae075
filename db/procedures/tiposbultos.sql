DELIMITER //
CREATE OR REPLACE PROCEDURE tiposbultos()
BEGIN
  SELECT codigo, descrip FROM tipo_bulto ORDER BY descrip;
END //
DELIMITER ;
