DELIMITER //
CREATE OR REPLACE PROCEDURE SpCreaFolio(IN p_num INT, IN p_xfolio INT, IN p_xfolioant INT, IN p_rutusu VARCHAR(20),
  IN p_digusu CHAR(1), IN p_xley DECIMAL(10,2), IN p_doc INT, IN p_iva DECIMAL(10,2), OUT p_msg VARCHAR(200))
proc: BEGIN
  -- annuls invoice p_xfolioant of sales note p_num by passing it to a new invoice p_xfolio: the goods stay committed
  DECLARE v_estado VARCHAR(30);
  SELECT estado INTO v_estado FROM factura WHERE numdoc = p_xfolioant AND numint = p_num;
  IF v_estado IS NULL OR v_estado = 'ANULADA' THEN
    SET p_msg = CONCAT('Factura N° ', IFNULL(p_xfolioant, 0), ' no existe o esta anulada');
    LEAVE proc;
  END IF;
  IF IFNULL(p_xfolio, 0) <= 0 OR EXISTS (SELECT 1 FROM factura WHERE numdoc = p_xfolio) THEN
    SET p_msg = CONCAT('Factura N° ', IFNULL(p_xfolio, 0), ' ya existe o no es valida');
    LEAVE proc;
  END IF;
  CALL copia_factura(p_xfolioant, p_xfolio, CAST(NULLIF(REGEXP_REPLACE(IFNULL(p_rutusu, ''), '[^0-9]', ''), '') AS INT),
    p_digusu, p_xley, p_doc, p_iva);
  CALL factura_totales(p_xfolio);
  UPDATE factura SET estado = 'ANULADA' WHERE numdoc = p_xfolioant;
  UPDATE nota SET numdoc = p_xfolio, estado = 'EN FACTURACION' WHERE numint = p_num;
  SET p_msg = CONCAT('Factura N° ', p_xfolioant, ' anulada, traspasada a Factura N° ', p_xfolio);
END //
DELIMITER ;
