DELIMITER //
CREATE OR REPLACE PROCEDURE vendedores()
BEGIN
  SELECT codigo, descrip, comision, nivel, clave, bodega, usuario, pass FROM vendedor ORDER BY codigo;
END //
DELIMITER ;
