DELIMITER //
CREATE OR REPLACE PROCEDURE SpNumlegal(IN p_numerolegal VARCHAR(30), IN p_zeta VARCHAR(30))
BEGIN
  -- stores the legalisation number of the document that SVE knows by that customs code
  UPDATE enviados SET numlegal = p_numerolegal WHERE doc = TRIM(p_zeta);
  UPDATE zeta SET numlegal = p_numerolegal
  WHERE codaduanero = TRIM(p_zeta) OR numint IN (SELECT numint FROM enviados WHERE doc = TRIM(p_zeta) AND tipodoc = 101);
  UPDATE saldos SET numlegal = p_numerolegal WHERE tipdoc = 101
    AND nroint IN (SELECT numint FROM zeta WHERE codaduanero = TRIM(p_zeta)
                   UNION SELECT numint FROM enviados WHERE doc = TRIM(p_zeta) AND tipodoc = 101);
END //
DELIMITER ;
