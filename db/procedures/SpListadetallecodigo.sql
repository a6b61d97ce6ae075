DELIMITER //
CREATE OR REPLACE PROCEDURE SpListadetallecodigo(IN p_bodega INT)
BEGIN
  -- the zetas with stock in a warehouse, with their product data
  SELECT s.codigo, s.zeta, s.saldofis AS stock, IFNULL(p.descrip, s.descrip) AS descripcion, IFNULL(m.descrip, '') AS marca,
    IFNULL(p.codmod, '') AS modelo, IFNULL(p.precio, 0) AS precio, s.cifuni, s.costo
  FROM saldos s LEFT JOIN productos p ON p.codigo = s.codigo LEFT JOIN marcas m ON m.codigo = p.codmar
  WHERE s.bodega = p_bodega AND s.saldofis > 0 ORDER BY s.codigo, s.fechavis;
END //
DELIMITER ;
