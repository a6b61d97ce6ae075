DELIMITER //
CREATE OR REPLACE PROCEDURE SpDetalleGrupo(IN p_numdoc INT, IN p_tipodoc INT, IN p_bodega INT)
BEGIN
  -- the lines of a visaed exit document that leave from one warehouse and are not registered yet,
  -- with the document's visa number and date (yyyymmdd)
  SELECT l.numite, l.codigo, CAST(e.numerovis AS SIGNED) AS numvis, CAST(DATE_FORMAT(e.fechavis, '%Y%m%d') AS SIGNED) AS fechavis
  FROM v_lineasdoc l JOIN enviados e ON e.numint = l.numdoc AND e.tipodoc = l.tipodoc
  WHERE l.numdoc = p_numdoc AND l.tipodoc = p_tipodoc AND l.bodega = p_bodega
    AND NOT EXISTS (SELECT 1 FROM detregistrosalida r WHERE r.numdoc = l.numdoc AND r.tipodoc = l.tipodoc AND r.numite = l.numite)
  ORDER BY l.numite;
END //
DELIMITER ;
