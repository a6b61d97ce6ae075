DELIMITER //
CREATE OR REPLACE PROCEDURE SpIngresoInventarioMod(IN p_bodega INT, IN p_zeta VARCHAR(17), IN p_cantidad DECIMAL(18,2))
BEGIN
  -- moves a quantity of a zeta into (positive) or out of (negative) a sales module's inventory
  DECLARE v_cant DECIMAL(18,2);
  SELECT cantidad INTO v_cant FROM inventario_mod WHERE bodega = p_bodega AND zeta = TRIM(p_zeta);
  IF IFNULL(v_cant, 0) + p_cantidad < 0 THEN
    SIGNAL SQLSTATE '45000' SET MESSAGE_TEXT = 'Saldo insuficiente en inventario del modulo';
  END IF;
  INSERT INTO inventario_mod (bodega, zeta, cantidad) VALUES (p_bodega, TRIM(p_zeta), p_cantidad)
  ON DUPLICATE KEY UPDATE cantidad = cantidad + VALUES(cantidad);
END //
DELIMITER ;
