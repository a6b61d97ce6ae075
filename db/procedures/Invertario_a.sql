DELIMITER //
CREATE OR REPLACE PROCEDURE Invertario_a(IN p_h DATETIME, IN p_bodega INT)
BEGIN
  -- inventory of a warehouse at the end of a day, from the movements recorded up to then
  DECLARE v_fin DATETIME DEFAULT DATE(p_h) + INTERVAL 1 DAY;
  SELECT s.codigo, s.zeta, s.descrip, s.saldoini, SUM(m.cantidad) AS saldoreal,
    GREATEST(SUM(m.cantdoc), 0) AS disponible, s.costo
  FROM saldos s JOIN movimientos m ON m.zeta = s.zeta AND m.bodega = s.bodega AND m.fecha < v_fin
  WHERE s.bodega = p_bodega
  GROUP BY s.id, s.codigo, s.zeta, s.descrip, s.saldoini, s.costo
  HAVING SUM(m.cantidad) > 0 ORDER BY s.codigo, s.zeta;
END //
DELIMITER ;
