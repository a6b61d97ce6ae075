DELIMITER //
CREATE OR REPLACE PROCEDURE SpDetalleInforme(IN p_numint INT)
BEGIN
  SELECT item, idproducto, cantidad, idinforme, descrip FROM detinformeprod WHERE idinforme = p_numint ORDER BY item;
END //
DELIMITER ;
