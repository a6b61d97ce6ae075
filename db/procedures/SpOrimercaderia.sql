DELIMITER //
CREATE OR REPLACE PROCEDURE SpOrimercaderia()
BEGIN
  SELECT codigo, descrip FROM origen_mercaderia ORDER BY descrip;
END //
DELIMITER ;
