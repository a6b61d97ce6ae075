DELIMITER //
CREATE OR REPLACE PROCEDURE SpUtilidadCategorias(IN p_bodega INT, IN p_d DATETIME, IN p_h DATETIME, IN p_categoria INT)
BEGIN
  -- for each zeta of a category sold out of a warehouse in a date range: quantity, value and cost of the sales, with the
  -- zeta's balances and unit cost
  SELECT s.codigo AS Codigo, s.descrip, s.zeta, s.saldoini, s.saldofis, s.fechavis, s.costo, v.ventacas,
    v.valorVenta, v.dolar, v.costoventas
  FROM (SELECT zeta, bodega, SUM(cantidad) AS ventacas, SUM(venta) AS valorVenta, ROUND(AVG(dolar), 2) AS dolar,
          SUM(costoventa) AS costoventas
        FROM v_ventas WHERE DATE(fechadoc) BETWEEN DATE(p_d) AND DATE(p_h) AND (p_bodega IS NULL OR bodega = p_bodega)
          AND (p_categoria IS NULL OR suprafamilia = p_categoria)
        GROUP BY zeta, bodega) v
  JOIN saldos s ON s.zeta = v.zeta AND s.bodega = v.bodega
  ORDER BY s.codigo, s.zeta;
END //
DELIMITER ;
