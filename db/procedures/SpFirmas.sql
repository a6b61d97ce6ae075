DELIMITER //
CREATE OR REPLACE PROCEDURE SpFirmas(IN p_xbusq INT)
BEGIN
  -- the people who sign for the company, or the one asked for
  SELECT idfirma, nombre, rutfirma, digfirma FROM firmas WHERE IFNULL(p_xbusq, 0) = 0 OR idfirma = p_xbusq ORDER BY nombre;
END //
DELIMITER ;
