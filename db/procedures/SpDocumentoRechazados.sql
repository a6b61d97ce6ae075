DELIMITER //
CREATE OR REPLACE PROCEDURE SpDocumentoRechazados(IN p_docre INT, IN p_tipre INT)
BEGIN
  -- the signer rejects a document waiting for signature: it leaves the queue and can be corrected
  IF NOT EXISTS (SELECT 1 FROM enviados WHERE numint = p_docre AND tipodoc = p_tipre AND estado = 'POR FIRMAR') THEN
    SIGNAL SQLSTATE '45000' SET MESSAGE_TEXT = 'Documento no esta por firmar';
  END IF;
  DELETE FROM enviados WHERE numint = p_docre AND tipodoc = p_tipre;
  CALL doc_estado(p_docre, p_tipre, IF(p_tipre IN (201, 203), 'EN FACTURACION', 'PENDIENTE'));
END //
DELIMITER ;
