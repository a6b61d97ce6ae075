DELIMITER //
CREATE OR REPLACE PROCEDURE SpVistadoctos(IN p_tipodoc INT, IN p_d DATETIME, IN p_h DATETIME)
BEGIN
  -- documents of a type that SVE visaed within a date range
  SELECT e.numint, e.estado, e.numeroat, e.numeropr, e.numerovis, e.fechavis, e.tipodoc, e.doc, e.fechaenv
  FROM enviados e
  WHERE e.tipodoc = p_tipodoc AND e.estado IN ('VISADO', 'TERMINADO') AND DATE(e.fechavis) BETWEEN DATE(p_d) AND DATE(p_h)
  ORDER BY e.fechavis, e.numint;
END //
DELIMITER ;
