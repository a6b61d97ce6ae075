DELIMITER //
CREATE OR REPLACE PROCEDURE SpIng_detInforme(IN p_numint INT, IN p_idproducto VARCHAR(16), IN p_cantidad DECIMAL(18,2),
  IN p_descrip VARCHAR(200), OUT p_msg VARCHAR(200))
proc: BEGIN
  -- a product made by a production report not yet sent, as its next item
  DECLARE v_item INT;
  IF NOT EXISTS (SELECT 1 FROM informeprod WHERE idinforme = p_numint AND estado = 'PENDIENTE') THEN
    SET p_msg = CONCAT('Informe N° ', IFNULL(p_numint, 0), ' no existe o ya fue enviado');
    LEAVE proc;
  END IF;
  IF NOT EXISTS (SELECT 1 FROM productos WHERE codigo = p_idproducto) THEN
    SET p_msg = CONCAT('Código ', IFNULL(p_idproducto, ''), ' no existe');
    LEAVE proc;
  END IF;
  IF IFNULL(p_cantidad, 0) <= 0 THEN
    SET p_msg = 'Cantidad debe ser mayor que 0';
    LEAVE proc;
  END IF;
  SELECT IFNULL(MAX(item), 0) + 1 INTO v_item FROM detinformeprod WHERE idinforme = p_numint;
  INSERT INTO detinformeprod (idinforme, item, idproducto, cantidad, descrip)
  VALUES (p_numint, v_item, p_idproducto, p_cantidad,
    IFNULL(NULLIF(p_descrip, ''), (SELECT descrip FROM productos WHERE codigo = p_idproducto)));
  SET p_msg = CONCAT('Item ', v_item, ' agregado al Informe N° ', p_numint);
END //
DELIMITER ;
