DELIMITER //
CREATE OR REPLACE PROCEDURE SpDetalleSalidas(IN p_numdoc INT)
BEGIN
  SELECT idsalida, numdoc, tipodoc, bodega, numite, codigo, numvis, fechavis FROM detregistrosalida
  WHERE numdoc = p_numdoc ORDER BY idsalida, numite;
END //
DELIMITER ;
