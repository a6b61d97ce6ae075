DELIMITER //
CREATE OR REPLACE PROCEDURE SpCalculaIMpuestos(IN p_num INT, IN p_mdolar INT)
BEGIN
  -- an invoice's taxes (ley 18211 and others) in dollars and in pesos at the customs dollar p_mdolar
  SELECT IFNULL(SUM(ley18211 + valotrimpt), 0) AS impdolar,
    ROUND(IFNULL(SUM(ley18211 + valotrimpt), 0) * IFNULL(p_mdolar, 0), 0) AS imppeso
  FROM factura WHERE numdoc = p_num;
END //
DELIMITER ;
