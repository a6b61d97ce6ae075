DELIMITER //
CREATE OR REPLACE PROCEDURE SpTipodescriptores()
BEGIN
  SELECT codigo, descrip AS nombre, tipo, lista FROM descriptor ORDER BY codigo;
END //
DELIMITER ;
