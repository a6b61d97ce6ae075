DELIMITER //
CREATE OR REPLACE PROCEDURE SpMensual(IN p_anio INT)
BEGIN
  -- quantity sold of each product in each month of a year
  SELECT codigo AS Codigo, MAX(descrip) AS descrip,
    SUM(IF(MONTH(fechadoc) = 1, cantidad, 0)) AS `1`, SUM(IF(MONTH(fechadoc) = 2, cantidad, 0)) AS `2`,
    SUM(IF(MONTH(fechadoc) = 3, cantidad, 0)) AS `3`, SUM(IF(MONTH(fechadoc) = 4, cantidad, 0)) AS `4`,
    SUM(IF(MONTH(fechadoc) = 5, cantidad, 0)) AS `5`, SUM(IF(MONTH(fechadoc) = 6, cantidad, 0)) AS `6`,
    SUM(IF(MONTH(fechadoc) = 7, cantidad, 0)) AS `7`, SUM(IF(MONTH(fechadoc) = 8, cantidad, 0)) AS `8`,
    SUM(IF(MONTH(fechadoc) = 9, cantidad, 0)) AS `9`, SUM(IF(MONTH(fechadoc) = 10, cantidad, 0)) AS `10`,
    SUM(IF(MONTH(fechadoc) = 11, cantidad, 0)) AS `11`, SUM(IF(MONTH(fechadoc) = 12, cantidad, 0)) AS `12`
  FROM v_ventas WHERE YEAR(fechadoc) = p_anio
  GROUP BY codigo ORDER BY codigo;
END //
DELIMITER ;
