DELIMITER //
CREATE OR REPLACE PROCEDURE SpIng_Insumos(IN p_numint INT, IN p_item INT, IN p_cantidad DECIMAL(18,2), IN p_codprod VARCHAR(16),
  IN p_cifuni DECIMAL(18,4), IN p_inguni DECIMAL(18,2), IN p_tipdoc INT, IN p_zeta VARCHAR(17), IN p_bodega INT,
  IN p_fecha DATETIME, IN p_precio DECIMAL(18,2), OUT p_msg VARCHAR(200))
proc: BEGIN
  -- an input an item of a production report uses out of a zeta in a warehouse; the quantity is reserved in its balance
  DECLARE v_disp DECIMAL(18,2);
  IF NOT EXISTS (SELECT 1 FROM detinformeprod d JOIN informeprod i ON i.idinforme = d.idinforme
      WHERE d.idinforme = p_numint AND d.item = p_item AND i.estado = 'PENDIENTE') THEN
    SET p_msg = CONCAT('Item ', IFNULL(p_item, 0), ' del Informe N° ', IFNULL(p_numint, 0), ' no existe o ya fue enviado');
    LEAVE proc;
  END IF;
  SELECT saldodoc INTO v_disp FROM saldos WHERE zeta = p_zeta AND bodega = p_bodega AND codigo = p_codprod;
  IF v_disp IS NULL THEN
    SET p_msg = CONCAT('Zeta ', IFNULL(p_zeta, ''), ' no tiene saldo del código ', IFNULL(p_codprod, ''));
    LEAVE proc;
  END IF;
  IF IFNULL(p_cantidad, 0) <= 0 OR p_cantidad > v_disp THEN
    SET p_msg = CONCAT('Zeta tiene saldo insuficiente: ', v_disp);
    LEAVE proc;
  END IF;
  INSERT INTO insumosinforme (idinforme, item, codinsumo, cantidad, cifuni, ciftotal, inguni, ingtot, precio, zeta, bodega,
    tipodoc, fecha)
  VALUES (p_numint, p_item, p_codprod, p_cantidad, IFNULL(p_cifuni, 0), ROUND(p_cantidad * IFNULL(p_cifuni, 0), 2),
    IFNULL(p_inguni, 0), ROUND(p_cantidad * IFNULL(p_inguni, 0), 2), IFNULL(p_precio, 0), p_zeta, p_bodega,
    IFNULL(p_tipdoc, 0), p_fecha);
  SET @mov_tipo = 'RESERVA', @mov_folio = p_numint, @mov_doc = CONCAT('104-', p_numint), @mov_descrip = NULL;
  UPDATE saldos SET saldodoc = saldodoc - p_cantidad WHERE zeta = p_zeta AND bodega = p_bodega;
  SET @mov_tipo = NULL, @mov_folio = NULL, @mov_doc = NULL;
  SET p_msg = CONCAT('Insumo ', p_codprod, ' agregado');
END //
DELIMITER ;
