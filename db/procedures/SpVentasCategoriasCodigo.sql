DELIMITER //
CREATE OR REPLACE PROCEDURE SpVentasCategoriasCodigo(IN p_bodega INT, IN p_d DATETIME, IN p_h DATETIME, IN p_categoria INT,
  IN p_codigo VARCHAR(16))
BEGIN
  -- for each zeta in a warehouse of the products of a category (or of one product): its balances, unit cost and the
  -- quantity sold of it in a date range (ventacas)
  SELECT s.codigo, s.descrip, s.zeta, s.saldoini, s.saldofis, s.fechavis, s.costo, IFNULL(v.ventacas, 0) AS ventacas
  FROM saldos s JOIN productos p ON p.codigo = s.codigo
  LEFT JOIN (SELECT zeta, bodega, SUM(cantidad) AS ventacas FROM v_ventas
             WHERE DATE(fechadoc) BETWEEN DATE(p_d) AND DATE(p_h) GROUP BY zeta, bodega) v
    ON v.zeta = s.zeta AND v.bodega = s.bodega
  WHERE (p_bodega IS NULL OR s.bodega = p_bodega) AND (p_categoria IS NULL OR p.mark = p_categoria)
    AND (IFNULL(TRIM(p_codigo), '') = '' OR s.codigo = TRIM(p_codigo)) AND (s.saldofis > 0 OR v.ventacas > 0)
  ORDER BY s.codigo, s.zeta;
END //
DELIMITER ;
