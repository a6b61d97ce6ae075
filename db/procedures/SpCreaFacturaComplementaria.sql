DELIMITER //
CREATE OR REPLACE PROCEDURE SpCreaFacturaComplementaria(IN p_num INT, IN p_xfolio INT, IN p_xfolioant INT,
  IN p_rutusu VARCHAR(20), IN p_digusu CHAR(1), IN p_xley DECIMAL(10,2), IN p_doc INT, IN p_iva DECIMAL(10,2),
  IN p_comision DECIMAL(10,2), OUT p_msg VARCHAR(200))
proc: BEGIN
  -- complementary invoice p_xfolio to invoice p_xfolioant of sales note p_num: the same items, charged at p_comision
  -- percent of their sale value, with no CIF (no goods leave again)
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
  IF IFNULL(p_comision, 0) <= 0 THEN
    SET p_msg = 'Debe indicar comision';
    LEAVE proc;
  END IF;
  CALL copia_factura(p_xfolioant, p_xfolio, CAST(NULLIF(REGEXP_REPLACE(IFNULL(p_rutusu, ''), '[^0-9]', ''), '') AS INT),
    p_digusu, p_xley, p_doc, p_iva);
  UPDATE factura SET complementaria = 1, comision = p_comision WHERE numdoc = p_xfolio;
  UPDATE detfactura SET vtauni = ROUND(vtauni * p_comision / 100, 4), cifuni = 0, costo = 0 WHERE numdoc = p_xfolio;
  CALL factura_totales(p_xfolio);
  SET p_msg = CONCAT('Factura Complementaria N° ', p_xfolio, ' creada para Factura N° ', p_xfolioant);
END //
DELIMITER ;
