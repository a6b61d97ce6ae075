DELIMITER //
CREATE OR REPLACE PROCEDURE zonas_francas()
BEGIN
  SELECT idzonafranca, nombre FROM zonas_francas ORDER BY nombre;
END //
DELIMITER ;
