DELIMITER //
CREATE OR REPLACE PROCEDURE Act_ventas(IN p_factura INT, IN p_estado VARCHAR(30), OUT p_msg VARCHAR(200))
proc: BEGIN
  -- the exit of a visaed document from its warehouses was registered: the sending and the document take state
  -- p_estado and its goods leave the physical balances
  DECLARE v_tipo INT;
  SELECT r.tipodoc INTO v_tipo FROM registrosalida r JOIN enviados e ON e.numint = r.numdoc AND e.tipodoc = r.tipodoc
  WHERE r.numdoc = p_factura AND e.salida = 'No' LIMIT 1;
  IF v_tipo IS NULL THEN
    SET p_msg = CONCAT('Documento N° ', IFNULL(p_factura, 0), ' no tiene registro de salida pendiente');
    LEAVE proc;
  END IF;
  SET @mov_tipo = 'SALIDA', @mov_folio = p_factura, @mov_doc = CONCAT(v_tipo, '-', p_factura), @mov_descrip = NULL;
  UPDATE saldos s JOIN (SELECT zeta, bodega, SUM(cantidad) AS cantidad FROM v_lineasdoc
    WHERE numdoc = p_factura AND tipodoc = v_tipo GROUP BY zeta, bodega) l ON l.zeta = s.zeta AND l.bodega = s.bodega
  SET s.saldofis = s.saldofis - l.cantidad;
  SET @mov_tipo = NULL, @mov_folio = NULL, @mov_doc = NULL;
  UPDATE enviados SET estado = IFNULL(p_estado, estado), salida = 'Si' WHERE numint = p_factura AND tipodoc = v_tipo;
  CALL doc_estado(p_factura, v_tipo, IFNULL(p_estado, 'TERMINADO'));
  SET p_msg = CONCAT('Salida del documento N° ', p_factura, ' registrada');
END //
DELIMITER ;
