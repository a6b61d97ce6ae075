DELIMITER //
CREATE OR REPLACE PROCEDURE SpDatosDetalleventas(IN p_x_factura INT)
BEGIN
  SELECT idenvio, numeroInterno, item, cantidad, zeta, bodega, valor FROM detalleventas
  WHERE numeroInterno = p_x_factura ORDER BY item;
END //
DELIMITER ;
