DELIMITER //
CREATE OR REPLACE PROCEDURE modulos(IN p_xbusq INT, IN p_empresa INT)
BEGIN
  -- warehouses of a type (1 free-zone warehouse, 2 sales module), all when no type is given
  SELECT bodega, descrip, codubimall, codubisecm, codubimod, tipo, codigo, subd, ndeposito, fdeposito
  FROM modulo
  WHERE (p_xbusq IS NULL OR tipo = p_xbusq) AND (p_empresa IS NULL OR empresa IS NULL OR empresa = p_empresa)
  ORDER BY bodega;
END //
DELIMITER ;
