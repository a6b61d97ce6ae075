DELIMITER //
CREATE OR REPLACE PROCEDURE SpIngCabDetalleVta(IN p_numeroInterno INT, IN p_FechaDoc DATETIME, IN p_FechaInicio DATETIME,
  IN p_FechaTermino DATETIME, IN p_Glosa VARCHAR(100), IN p_InfAdicional VARCHAR(100), IN p_Estado VARCHAR(30),
  IN p_tipodoc INT, IN p_MonedaOrigen INT, IN p_MonedaVenta INT, IN p_Procedencia VARCHAR(10), IN p_CantidadBoletas INT,
  IN p_CantidadFacturas INT, IN p_bodega INT)
BEGIN
  -- header of a declaration of the sales modules' sales over a period
  IF EXISTS (SELECT 1 FROM cab_detalle_vta WHERE numero_interno = p_numeroInterno) THEN
    SIGNAL SQLSTATE '45000' SET MESSAGE_TEXT = 'N° de declaracion de ventas ya existe';
  END IF;
  IF EXISTS (SELECT 1 FROM cab_detalle_vta WHERE DATE(fecha_inicio) <= DATE(p_FechaTermino)
      AND DATE(fecha_termino) >= DATE(p_FechaInicio) AND bodega = IFNULL(p_bodega, 0)) THEN
    SIGNAL SQLSTATE '45000' SET MESSAGE_TEXT = 'Existe rango de fechas ya informado';
  END IF;
  INSERT INTO cab_detalle_vta (numero_interno, FechaDoc, fecha_inicio, fecha_termino, Glosa, InfAdicional, Estado, tipodoc,
    MonedaOrigen, MonedaVenta, Procedencia, CantidadBoletas, CantidadFacturas, bodega)
  VALUES (p_numeroInterno, IFNULL(p_FechaDoc, NOW()), p_FechaInicio, p_FechaTermino, IFNULL(p_Glosa, ''),
    IFNULL(p_InfAdicional, ''), IFNULL(p_Estado, 'PENDIENTE'), IFNULL(p_tipodoc, 202), IFNULL(p_MonedaOrigen, 13),
    IFNULL(p_MonedaVenta, 200), IFNULL(p_Procedencia, ''), IFNULL(p_CantidadBoletas, 0), IFNULL(p_CantidadFacturas, 0),
    IFNULL(p_bodega, 0));
END //
DELIMITER ;
