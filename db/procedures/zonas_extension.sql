DELIMITER //
CREATE OR REPLACE PROCEDURE zonas_extension()
BEGIN
  SELECT idzonaextension, nombre FROM zonas_extension ORDER BY nombre;
END //
DELIMITER ;
