DELIMITER //
CREATE OR REPLACE PROCEDURE Vista_doctos(IN p_tipodoc INT)
BEGIN
  -- documents of a type that SVE visaed
  SELECT e.numint, e.estado, e.numeroat, e.numeropr, e.numerovis, e.fechavis, e.tipodoc, e.doc, e.fechaenv
  FROM enviados e WHERE e.tipodoc = p_tipodoc AND e.estado IN ('VISADO', 'TERMINADO')
  ORDER BY e.numint;
END //
DELIMITER ;
