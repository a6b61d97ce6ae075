DELIMITER //
CREATE OR REPLACE PROCEDURE IngDetalleVtas(IN p_NumeroInterno INT, IN p_Item_detalle INT, IN p_Cantidad_detalle DECIMAL(18,2),
  IN p_Zeta_detalle VARCHAR(17), IN p_bodega_detalle VARCHAR(10), IN p_Valor_detalle DECIMAL(18,2))
BEGIN
  -- a line (zeta, quantity and value sold) of a declaration of the sales modules' sales
  IF NOT EXISTS (SELECT 1 FROM cab_detalle_vta WHERE numero_interno = p_NumeroInterno) THEN
    SIGNAL SQLSTATE '45000' SET MESSAGE_TEXT = 'Declaracion de ventas no existe';
  END IF;
  INSERT INTO detalleventas (numero_interno, item, cantidad, zeta, bodega, valor)
  VALUES (p_NumeroInterno, p_Item_detalle, IFNULL(p_Cantidad_detalle, 0), IFNULL(p_Zeta_detalle, ''),
    IFNULL(p_bodega_detalle, ''), IFNULL(p_Valor_detalle, 0))
  ON DUPLICATE KEY UPDATE cantidad = VALUES(cantidad), zeta = VALUES(zeta), bodega = VALUES(bodega), valor = VALUES(valor);
END //
DELIMITER ;
