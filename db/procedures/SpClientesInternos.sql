DELIMITER //
CREATE OR REPLACE PROCEDURE SpClientesInternos()
BEGIN
  SELECT codigo, descrip FROM clientes_internos ORDER BY descrip;
END //
DELIMITER ;
