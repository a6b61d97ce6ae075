DELIMITER //
CREATE OR REPLACE PROCEDURE devuelve_saldo1(IN p_mnum INT, IN p_factura INT, IN p_xcodi INT, IN p_ma INT, IN p_empresa INT)
BEGIN
  -- annuls invoice p_factura of sales note p_mnum and gives its goods back to the balances: the documentary
  -- balance that making it took (crea_factura_nota), the physical one too when its exit had been registered
  DECLARE v_estado VARCHAR(30);
  DECLARE v_doc INT;
  DECLARE v_comp INT;
  DECLARE v_salida VARCHAR(2);
  SELECT estado, doc, complementaria INTO v_estado, v_doc, v_comp FROM factura
  WHERE numdoc = p_factura AND numint = p_mnum AND (IFNULL(p_xcodi, 0) = 0 OR tipdoc = p_xcodi);
  IF v_estado IS NULL THEN
    SIGNAL SQLSTATE '45000' SET MESSAGE_TEXT = 'Factura no existe para el auxiliar indicado';
  END IF;
  IF v_estado = 'ANULADA' THEN
    SIGNAL SQLSTATE '45000' SET MESSAGE_TEXT = 'Factura ya esta anulada';
  END IF;
  SELECT IFNULL(MAX(salida), 'No') INTO v_salida FROM enviados WHERE numint = p_factura AND tipodoc = v_doc;
  IF v_comp = 0 THEN
    SET @mov_tipo = 'ANULACION', @mov_folio = p_factura, @mov_doc = CONCAT(v_doc, '-', p_factura), @mov_descrip = NULL;
    UPDATE saldos s JOIN (SELECT zeta, bodega, SUM(cantidad) AS cantidad FROM detfactura WHERE numdoc = p_factura
      GROUP BY zeta, bodega) d ON d.zeta = s.zeta AND d.bodega = s.bodega
    SET s.saldodoc = s.saldodoc + d.cantidad, s.saldofis = s.saldofis + IF(v_salida = 'Si', d.cantidad, 0);
    SET @mov_tipo = NULL, @mov_folio = NULL, @mov_doc = NULL;
  END IF;
  UPDATE factura SET estado = 'ANULADA' WHERE numdoc = p_factura;
  UPDATE nota SET estado = 'ANULADA' WHERE numint = p_mnum AND numdoc = p_factura;
END //
DELIMITER ;
