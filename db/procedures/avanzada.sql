DELIMITER //
CREATE OR REPLACE PROCEDURE avanzada(IN p_xcodigo INT)
BEGIN
  -- a customs advance post and the term code (codsalida) of exits through it
  SELECT codigo, descrip, codsalida FROM avanzadas WHERE codigo = p_xcodigo;
END //
DELIMITER ;
