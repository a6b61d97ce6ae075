DELIMITER //
CREATE OR REPLACE PROCEDURE SpSaldosAcumulados(IN p_bodega INT)
BEGIN
  -- stock of each product in a warehouse, all its zetas together
  SELECT s.codigo, MAX(s.descrip) AS descrip, MAX(s.umed) AS umed, SUM(s.saldofis) AS saldo, IFNULL(MAX(m.descrip), '') AS descrip1
  FROM saldos s LEFT JOIN modulo m ON m.bodega = s.bodega
  WHERE s.bodega = p_bodega GROUP BY s.codigo HAVING SUM(s.saldofis) > 0 ORDER BY s.codigo;
END //
DELIMITER ;
