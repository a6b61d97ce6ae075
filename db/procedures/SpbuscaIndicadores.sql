DELIMITER //
CREATE OR REPLACE PROCEDURE SpbuscaIndicadores()
BEGIN
  SELECT id, mes, anio, UTM, daduana, fecha FROM indicadores ORDER BY anio DESC, mes DESC;
END //
DELIMITER ;
