DELIMITER //
CREATE OR REPLACE PROCEDURE SpSaldos(IN p_bodega INT)
BEGIN
  -- balances of the zetas with stock in a warehouse (descrip1: the warehouse)
  SELECT s.zeta, s.codigo, s.descrip, s.umed, s.saldofis AS saldo, s.bodega, s.fechavis, IFNULL(m.descrip, '') AS descrip1
  FROM saldos s LEFT JOIN modulo m ON m.bodega = s.bodega
  WHERE s.bodega = p_bodega AND s.saldofis > 0 ORDER BY s.codigo, s.fechavis, s.zeta;
END //
DELIMITER ;
