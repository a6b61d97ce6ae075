DELIMITER //
CREATE OR REPLACE PROCEDURE SpVanios()
BEGIN
  -- quantity sold of each product each year
  SELECT codigo, MAX(descrip) AS descrip, YEAR(fechadoc) AS anio, SUM(cantidad) AS cantidad
  FROM v_ventas GROUP BY codigo, YEAR(fechadoc) ORDER BY codigo, anio;
END //
DELIMITER ;
