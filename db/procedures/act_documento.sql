DELIMITER //
CREATE OR REPLACE PROCEDURE act_documento(IN p_xfechacum DATETIME, IN p_x_dolar DECIMAL(10,2), IN p_xnroint INT,
  IN p_xnrovis VARCHAR(20), IN p_xcodi INT, IN p_numeroat BIGINT, IN p_estado VARCHAR(30), IN p_codaduanero VARCHAR(30),
  IN p_nrolegal VARCHAR(30), IN p_nombreFcomprador VARCHAR(100), IN p_rutcomprador INT, IN p_digcomprador CHAR(1),
  IN p_rutfirma INT, IN p_procedencia CHAR(3), IN p_digfirma CHAR(1), IN p_ncontrato VARCHAR(30),
  IN p_fcontrato VARCHAR(30), IN p_rutusuario INT)
BEGIN
  -- records SVE's result of the approval of a document sent (state, visa number and date, customs code, legal number,
  -- buyer's signer) on the sending and on the document itself; a sending SVE has still to decide (PENDIENTE DE
  -- VISACION) stays PENDIENTE, which frmConsultaResultados asks about again
  DECLARE v_tipo INT;
  DECLARE v_vis INT DEFAULT CAST(NULLIF(REGEXP_REPLACE(IFNULL(p_xnrovis, ''), '[^0-9]', ''), '') AS INT);
  DECLARE v_cod VARCHAR(30) DEFAULT IF(IFNULL(p_codaduanero, '0') IN ('', '0'), NULL, p_codaduanero);
  SELECT tipodoc INTO v_tipo FROM enviados
  WHERE numint = p_xnroint AND (IFNULL(p_numeroat, 0) = 0 OR numeroat = p_numeroat)
  ORDER BY tipodoc = p_xcodi DESC LIMIT 1;
  IF v_tipo IS NULL THEN
    SIGNAL SQLSTATE '45000' SET MESSAGE_TEXT = 'Documento no ha sido enviado';
  END IF;
  UPDATE enviados SET estado = IF(p_estado LIKE 'PENDIENTE DE VISACI%', 'PENDIENTE', IFNULL(p_estado, estado)), numerovis = IFNULL(v_vis, 0),
    fechavis = IFNULL(p_xfechacum, '1900-01-01'), doc = IFNULL(v_cod, doc), numlegal = IFNULL(NULLIF(p_nrolegal, ''), numlegal),
    dolar = IFNULL(p_x_dolar, dolar), procedencia = IFNULL(NULLIF(p_procedencia, ''), procedencia),
    rutfirma = IFNULL(p_rutfirma, rutfirma), digfirma = IFNULL(p_digfirma, digfirma),
    rutcomprador = IFNULL(p_rutcomprador, rutcomprador), digcomprador = IFNULL(p_digcomprador, digcomprador),
    nombreFcomprador = IFNULL(p_nombreFcomprador, nombreFcomprador), ncontrato = IFNULL(p_ncontrato, ncontrato),
    fcontrato = IFNULL(p_fcontrato, fcontrato), rutusuario = IFNULL(p_rutusuario, rutusuario)
  WHERE numint = p_xnroint AND tipodoc = v_tipo;
  CALL doc_estado(p_xnroint, v_tipo, p_estado);
  IF v_tipo IN (201, 203) THEN
    UPDATE factura SET numvis = IFNULL(v_vis, 0), fechavis = IFNULL(p_xfechacum, '1900-01-01'),
      fechacum = IFNULL(p_xfechacum, '1900-01-01'), codaduanero = IFNULL(v_cod, codaduanero),
      numlegal = IFNULL(NULLIF(p_nrolegal, ''), numlegal), rutfcomprador = IFNULL(p_rutcomprador, rutfcomprador),
      digfcomprador = IFNULL(p_digcomprador, digfcomprador), nombreFirmante = IFNULL(p_nombreFcomprador, nombreFirmante)
    WHERE numdoc = p_xnroint;
  ELSEIF v_tipo = 101 THEN
    UPDATE zeta SET numvis = v_vis, fechavis = p_xfechacum, codaduanero = IFNULL(v_cod, codaduanero),
      numatencion = IFNULL(CAST(p_numeroat AS CHAR), numatencion), numlegal = IFNULL(NULLIF(p_nrolegal, ''), numlegal)
    WHERE numint = p_xnroint;
  ELSEIF v_tipo = 104 THEN
    UPDATE informeprod SET numvis = IFNULL(v_vis, 0), fechavis = IFNULL(p_xfechacum, '1900-01-01'),
      dolar = IFNULL(p_x_dolar, dolar) WHERE idinforme = p_xnroint;
  ELSEIF v_tipo = 202 THEN
    UPDATE cab_detalle_vta SET numvis = IFNULL(v_vis, 0), fechavis = IFNULL(p_xfechacum, '1900-01-01')
    WHERE numero_interno = p_xnroint;
  ELSE
    UPDATE nota SET nrovis = IFNULL(v_vis, 0), fechavis = IFNULL(p_xfechacum, '1900-01-01')
    WHERE numint = p_xnroint AND tipdoc = v_tipo;
  END IF;
END //
DELIMITER ;
