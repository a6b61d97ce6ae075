DELIMITER //
CREATE OR REPLACE PROCEDURE SpIndicadores(IN p_id INT, IN p_fecha DATETIME, IN p_Valor_utm DECIMAL(18,2), IN p_Valor_dolar DECIMAL(18,2))
BEGIN
  -- id 0 stores the month of the date (replacing that month's values); another id corrects that row
  IF IFNULL(p_id, 0) = 0 THEN
    INSERT INTO indicadores (mes, anio, UTM, daduana, fecha)
    VALUES (MONTH(p_fecha), YEAR(p_fecha), p_Valor_utm, p_Valor_dolar, p_fecha)
    ON DUPLICATE KEY UPDATE UTM = VALUES(UTM), daduana = VALUES(daduana), fecha = VALUES(fecha);
  ELSE
    UPDATE indicadores SET UTM = p_Valor_utm, daduana = p_Valor_dolar WHERE id = p_id;
  END IF;
END //
DELIMITER ;
