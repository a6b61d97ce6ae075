DELIMITER //
CREATE OR REPLACE PROCEDURE SpVistaDetalleGrupo(IN p_num INT)
BEGIN
  SELECT idsalida, numite, numdoc, codigo, numvis, bodega, fechavis FROM detregistrosalida WHERE idsalida = p_num ORDER BY numite;
END //
DELIMITER ;
