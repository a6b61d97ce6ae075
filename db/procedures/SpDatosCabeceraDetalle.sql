DELIMITER //
CREATE OR REPLACE PROCEDURE SpDatosCabeceraDetalle(IN p_x_factura INT)
BEGIN
  SELECT numeroInterno, bodega, Procedencia, FechaDoc, FechaInicio, FechaTermino, CantidadBoletas, CantidadFacturas,
    MonedaOrigen, MonedaVenta, Glosa, InfAdicional, Estado, tipodoc, numvis, fechavis
  FROM cabdetalleventas WHERE numeroInterno = p_x_factura;
END //
DELIMITER ;
