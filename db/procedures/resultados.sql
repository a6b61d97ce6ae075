DELIMITER //
CREATE OR REPLACE PROCEDURE resultados(IN p_estado VARCHAR(30), IN p_tipdoc INT)
BEGIN
  -- documents of a type in a state of approval
  SELECT e.numint, e.numeroat, e.numeropr, e.fechavis, e.doc, e.estado, e.tipodoc, e.numerovis, e.salida
  FROM enviados e WHERE e.estado = p_estado AND e.tipodoc = p_tipdoc
  ORDER BY e.numint;
END //
DELIMITER ;
