DELIMITER //
CREATE OR REPLACE PROCEDURE SpStockCritico(IN p_bodega INT)
BEGIN
  -- products whose stock in the warehouse is at or below their minimum
  SELECT p.codigo, p.descrip, IFNULL(u.sigla, '') AS umed, p.stockmin,
    IFNULL((SELECT SUM(s.saldofis) FROM saldos s WHERE s.codigo = p.codigo AND s.bodega = p_bodega), 0) AS stock
  FROM productos p LEFT JOIN unidades u ON u.codigo = p.umed
  WHERE p.stockmin > 0
    AND IFNULL((SELECT SUM(s.saldofis) FROM saldos s WHERE s.codigo = p.codigo AND s.bodega = p_bodega), 0) <= p.stockmin
  ORDER BY p.codigo;
END //
DELIMITER ;
