DELIMITER //
CREATE OR REPLACE PROCEDURE SpMaximos(IN p_bodega INT, IN p_d DATETIME, IN p_h DATETIME, IN p_numero INT)
BEGIN
  -- the p_numero products sold for the most value out of a warehouse in a date range
  SELECT v.codigo, MAX(v.descrip) AS descrip, SUM(v.cantidad) AS Cantidad, SUM(v.costoventa) AS CostoVenta,
    SUM(v.venta) AS VentaTotal, IFNULL(MAX(m.descrip), '') AS marca
  FROM v_ventas v LEFT JOIN marcas m ON m.codigo = v.codmar
  WHERE (p_bodega IS NULL OR v.bodega = p_bodega) AND DATE(v.fechadoc) BETWEEN DATE(p_d) AND DATE(p_h)
  GROUP BY v.codigo ORDER BY VentaTotal DESC, v.codigo
  LIMIT p_numero;
END //
DELIMITER ;
