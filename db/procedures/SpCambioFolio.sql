DELIMITER //
CREATE OR REPLACE PROCEDURE SpCambioFolio(IN p_num INT, IN p_xfolio INT, IN p_xfolioant INT, IN p_rutusu VARCHAR(20),
  OUT p_msg VARCHAR(200))
proc: BEGIN
  -- gives invoice p_xfolioant of sales note p_num the number p_xfolio, while it has not been visaed
  DECLARE v_estado VARCHAR(30);
  DECLARE v_doc INT;
  SELECT estado, doc INTO v_estado, v_doc FROM factura WHERE numdoc = p_xfolioant AND numint = p_num;
  IF v_estado IS NULL OR v_estado IN ('ANULADA', 'VISADO', 'TERMINADO') THEN
    SET p_msg = CONCAT('Factura N° ', IFNULL(p_xfolioant, 0), ' no existe, esta anulada o visada');
    LEAVE proc;
  END IF;
  IF IFNULL(p_xfolio, 0) <= 0 OR EXISTS (SELECT 1 FROM factura WHERE numdoc = p_xfolio) THEN
    SET p_msg = CONCAT('Factura N° ', IFNULL(p_xfolio, 0), ' ya existe o no es valida');
    LEAVE proc;
  END IF;
  UPDATE factura SET numdoc = p_xfolio, rutusu = IFNULL(CAST(NULLIF(REGEXP_REPLACE(IFNULL(p_rutusu, ''), '[^0-9]', ''), '')
    AS INT), rutusu) WHERE numdoc = p_xfolioant;
  UPDATE detfactura SET numdoc = p_xfolio WHERE numdoc = p_xfolioant;
  UPDATE enviados SET numint = p_xfolio WHERE numint = p_xfolioant AND tipodoc = v_doc;
  UPDATE nota SET numdoc = p_xfolio WHERE numint = p_num AND numdoc = p_xfolioant;
  SET p_msg = CONCAT('Folio cambiado de ', p_xfolioant, ' a ', p_xfolio);
END //
DELIMITER ;
