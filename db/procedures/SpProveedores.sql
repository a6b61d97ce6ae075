DELIMITER //
CREATE OR REPLACE PROCEDURE SpProveedores()
BEGIN
  SELECT codigo, descrip, rut, dv, direccion, telefono, ciudad, pais, email, fechaing FROM proveedores ORDER BY descrip;
END //
DELIMITER ;
