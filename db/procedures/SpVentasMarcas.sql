DELIMITER //
CREATE OR REPLACE PROCEDURE SpVentasMarcas(IN p_consulta INT, IN p_d DATETIME, IN p_h DATETIME)
BEGIN
  -- quantity, cost and value sold in a date range by brand (1), by category (2) or by client (3)
  SELECT g.codigo, g.descrip, SUM(g.cantidad) AS Cantidad, SUM(g.costoventa) AS CostoVenta, SUM(g.venta) AS VentaTotal
  FROM (SELECT CASE p_consulta WHEN 1 THEN v.codmar WHEN 2 THEN v.suprafamilia ELSE v.idcliente END AS codigo,
          CASE p_consulta WHEN 1 THEN IFNULL(m.descrip, '') WHEN 2 THEN IFNULL(s.descrip, '') ELSE v.cliente END AS descrip,
          v.cantidad, v.costoventa, v.venta
        FROM v_ventas v LEFT JOIN marcas m ON m.codigo = v.codmar LEFT JOIN suprafamilia s ON s.codigo = v.suprafamilia
        WHERE DATE(v.fechadoc) BETWEEN DATE(p_d) AND DATE(p_h)) g
  GROUP BY g.codigo, g.descrip ORDER BY VentaTotal DESC;
END //
DELIMITER ;
