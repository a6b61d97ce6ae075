DELIMITER //
CREATE OR REPLACE PROCEDURE Sprebaja(IN p_num INT, IN p_rebaja DECIMAL(10,2), IN p_rcif INT)
BEGIN
  -- leaves the unit prices of an invoice not yet visaed at p_rebaja percent (and the unit CIF too when p_rcif is 1)
  IF NOT EXISTS (SELECT 1 FROM factura WHERE numdoc = p_num AND estado IN ('EN FACTURACION', 'RECHAZADO', 'POR FIRMAR')) THEN
    SIGNAL SQLSTATE '45000' SET MESSAGE_TEXT = 'Factura no existe o ya fue visada';
  END IF;
  IF IFNULL(p_rebaja, -1) < 0 OR p_rebaja > 100 THEN
    SIGNAL SQLSTATE '45000' SET MESSAGE_TEXT = 'Porcentaje de rebaja no valido';
  END IF;
  UPDATE detfactura SET vtauni = ROUND(vtauni * p_rebaja / 100, 4),
    cifuni = IF(IFNULL(p_rcif, 0) = 1, ROUND(cifuni * p_rebaja / 100, 4), cifuni)
  WHERE numdoc = p_num;
  CALL factura_totales(p_num);
END //
DELIMITER ;
