DELIMITER //
CREATE OR REPLACE PROCEDURE SpEnviaAuxiliar(IN p_num INT, IN p_xestado VARCHAR(30), IN p_xfolio INT, IN p_xfechafac DATETIME,
  IN p_rutusu VARCHAR(20), IN p_digusu CHAR(1), IN p_xley DECIMAL(10,2), IN p_doc INT, IN p_iva DECIMAL(10,2),
  OUT p_msg VARCHAR(200))
proc: BEGIN
  -- sends a pending sales note to invoicing: invoice p_xfolio is made of it and both take state p_xestado
  DECLARE v_estado VARCHAR(30);
  SELECT estado INTO v_estado FROM nota WHERE numint = p_num;
  IF v_estado IS NULL THEN
    SET p_msg = CONCAT('Auxiliar N° ', IFNULL(p_num, 0), ' no existe');
    LEAVE proc;
  END IF;
  IF v_estado <> 'PENDIENTE' THEN
    SET p_msg = CONCAT('Auxiliar N° ', p_num, ' no esta pendiente, su estado es ', v_estado);
    LEAVE proc;
  END IF;
  IF IFNULL(p_xfolio, 0) <= 0 OR EXISTS (SELECT 1 FROM factura WHERE numdoc = p_xfolio) THEN
    SET p_msg = CONCAT('Factura N° ', IFNULL(p_xfolio, 0), ' ya existe o no es valida');
    LEAVE proc;
  END IF;
  IF NOT EXISTS (SELECT 1 FROM detnota WHERE numint = p_num) THEN
    SET p_msg = CONCAT('Auxiliar N° ', p_num, ' no tiene detalle');
    LEAVE proc;
  END IF;
  CALL crea_factura_nota(p_num, p_xfolio, IFNULL(p_xestado, 'EN FACTURACION'), p_xfechafac,
    CAST(NULLIF(REGEXP_REPLACE(IFNULL(p_rutusu, ''), '[^0-9]', ''), '') AS INT), p_digusu, p_xley, p_doc, p_iva);
  UPDATE nota SET estado = IFNULL(p_xestado, 'EN FACTURACION'), numdoc = p_xfolio WHERE numint = p_num;
  SET p_msg = CONCAT('Auxiliar N° ', p_num, ' enviado a Factura N° ', p_xfolio);
END //
DELIMITER ;
