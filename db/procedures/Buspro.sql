DELIMITER //
CREATE OR REPLACE PROCEDURE Buspro(IN p_mcod INT)
BEGIN
  SELECT codigo, descrip, rut, dv, direccion, telefono, ciudad, pais, email, fechaing, id FROM proveedores WHERE codigo = p_mcod;
END //
DELIMITER ;
