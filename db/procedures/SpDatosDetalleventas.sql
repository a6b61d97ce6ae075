DELIMITER //
CREATE OR REPLACE PROCEDURE SpDatosDetalleventas(IN p_x_factura INT)
BEGIN
  SELECT idenvio, numero_interno, item, cantidad, zeta, bodega, valor FROM detalleventas
  WHERE numero_interno = p_x_factura ORDER BY item;
END //
DELIMITER ;
