DELIMITER //
CREATE OR REPLACE PROCEDURE ing_enviados(IN p_xnumdoc INT, IN p_tipodoc INT, IN p_numeroat BIGINT, IN p_numeropr BIGINT,
  IN p_estado VARCHAR(30), IN p_msg VARCHAR(255))
BEGIN
  -- records the sending of a document to approval (or its wait for signature) with SVE's answer; the document takes
  -- the state, unless the sending failed (PENDIENTE) and it stays as it was
  IF EXISTS (SELECT 1 FROM enviados WHERE numint = p_xnumdoc AND tipodoc = p_tipodoc AND estado IN ('VISADO', 'TERMINADO')) THEN
    SIGNAL SQLSTATE '45000' SET MESSAGE_TEXT = 'Documento ya fue visado';
  END IF;
  INSERT INTO enviados (numint, tipodoc, estado, numeroat, numeropr, fechaenv, mensaje)
  VALUES (p_xnumdoc, p_tipodoc, IFNULL(p_estado, 'ENVIADO'), IFNULL(p_numeroat, 0), IFNULL(p_numeropr, 0), NOW(),
    LEFT(IFNULL(p_msg, ''), 255))
  ON DUPLICATE KEY UPDATE estado = VALUES(estado), numeroat = VALUES(numeroat), numeropr = VALUES(numeropr),
    fechaenv = VALUES(fechaenv), mensaje = VALUES(mensaje);
  IF IFNULL(p_estado, 'ENVIADO') <> 'PENDIENTE' THEN
    CALL doc_estado(p_xnumdoc, p_tipodoc, IFNULL(p_estado, 'ENVIADO'));
  END IF;
END //
DELIMITER ;
