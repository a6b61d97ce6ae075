DELIMITER //
CREATE OR REPLACE PROCEDURE SpRegistro(IN p_numdoc INT)
BEGIN
  SELECT idsalida, numdoc, tipodoc, bodega, idbulto, cantidad, peso FROM registrosalida WHERE numdoc = p_numdoc ORDER BY idsalida;
END //
DELIMITER ;
