DELIMITER //
CREATE OR REPLACE PROCEDURE SpDatosIndicadores(IN p_anio INT, IN p_mes INT)
BEGIN
  SELECT id, mes, anio, UTM, daduana, fecha FROM indicadores WHERE anio = p_anio AND mes = p_mes;
END //
DELIMITER ;
