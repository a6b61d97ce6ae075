DELIMITER //
CREATE OR REPLACE PROCEDURE SpDatosCabeceraDetalle(IN p_x_factura INT)
BEGIN
  SELECT numero_interno, bodega, Procedencia, FechaDoc, fecha_inicio AS FechaInicio, fecha_termino AS FechaTermino,
    CantidadBoletas, CantidadFacturas,
    MonedaOrigen, MonedaVenta, Glosa, InfAdicional, Estado, tipodoc, numvis, fechavis
  FROM cab_detalle_vta WHERE numero_interno = p_x_factura;
END //
DELIMITER ;
