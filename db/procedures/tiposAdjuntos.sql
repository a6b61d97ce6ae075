DELIMITER //
CREATE OR REPLACE PROCEDURE tiposAdjuntos()
BEGIN
  SELECT codigo, descrip FROM tipos_adjuntos ORDER BY codigo;
END //
DELIMITER ;
