DELIMITER //
CREATE OR REPLACE PROCEDURE SpBodegasSalida(IN p_numdoc INT, IN p_tipodoc INT)
BEGIN
  -- the warehouses a document's goods leave from, with their SVE location code
  SELECT DISTINCT l.bodega, CONCAT(m.codubimall, '-', m.codubisecm, '-', m.codubimod) AS ubicacion, m.descrip
  FROM v_lineasdoc l JOIN modulo m ON m.bodega = l.bodega
  WHERE l.numdoc = p_numdoc AND l.tipodoc = p_tipodoc
  ORDER BY l.bodega;
END //
DELIMITER ;
