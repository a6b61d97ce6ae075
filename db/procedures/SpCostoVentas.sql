DELIMITER //
CREATE OR REPLACE PROCEDURE SpCostoVentas(IN p_bodega INT, IN p_d DATETIME, IN p_h DATETIME)
BEGIN
  -- quantity, cost and value sold of each product out of a warehouse in a date range
  SELECT codigo, MAX(descrip) AS descrip, SUM(cantidad) AS cantidad, SUM(costoventa) AS CostoVenta, SUM(venta) AS VentaTotal
  FROM v_ventas
  WHERE (p_bodega IS NULL OR bodega = p_bodega) AND DATE(fechadoc) BETWEEN DATE(p_d) AND DATE(p_h)
  GROUP BY codigo ORDER BY codigo;
END //
DELIMITER ;
