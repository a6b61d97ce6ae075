DELIMITER //
CREATE OR REPLACE PROCEDURE elimina_enviados(IN p_xnumdoc INT, IN p_tipodoc INT)
BEGIN
  -- withdraws a sending that SVE did not visa, so the document can be corrected and sent again
  IF NOT EXISTS (SELECT 1 FROM enviados WHERE numint = p_xnumdoc AND tipodoc = p_tipodoc) THEN
    SIGNAL SQLSTATE '45000' SET MESSAGE_TEXT = 'Documento no ha sido enviado';
  END IF;
  IF EXISTS (SELECT 1 FROM enviados WHERE numint = p_xnumdoc AND tipodoc = p_tipodoc AND estado IN ('VISADO', 'TERMINADO')) THEN
    SIGNAL SQLSTATE '45000' SET MESSAGE_TEXT = 'Documento visado no puede eliminarse';
  END IF;
  DELETE FROM enviados WHERE numint = p_xnumdoc AND tipodoc = p_tipodoc;
  CALL doc_estado(p_xnumdoc, p_tipodoc, IF(p_tipodoc IN (201, 203), 'EN FACTURACION', 'PENDIENTE'));
END //
DELIMITER ;
