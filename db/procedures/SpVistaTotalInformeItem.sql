DELIMITER //
CREATE OR REPLACE PROCEDURE SpVistaTotalInformeItem(IN p_num INT, IN p_item INT)
BEGIN
  -- CIF and entry value of the inputs of an item of a production report, and the quantity it makes
  SELECT d.item, SUM(i.ciftotal) AS acif, SUM(i.ingtot) AS itotal, d.cantidad
  FROM detinformeprod d JOIN insumosinforme i ON i.idinforme = d.idinforme AND i.item = d.item
  WHERE d.idinforme = p_num AND d.item = p_item AND d.cantidad > 0
  GROUP BY d.item, d.cantidad;
END //
DELIMITER ;
