DELIMITER //
CREATE OR REPLACE PROCEDURE notadetallecont(IN p_numint INT, IN p_tipodoc INT)
BEGIN
  SELECT c.idcont, c.numint, c.tipodoc, c.idcontenedor, k.numbre AS nomcont, c.nrocont, c.sello
  FROM notacontenedor c LEFT JOIN contenedores k ON k.idcontenedor = c.idcontenedor
  WHERE c.numint = p_numint AND (p_tipodoc IS NULL OR c.tipodoc = p_tipodoc)
  ORDER BY c.idcont;
END //
DELIMITER ;
