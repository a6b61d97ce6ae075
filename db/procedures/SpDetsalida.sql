DELIMITER //
CREATE OR REPLACE PROCEDURE SpDetsalida(IN p_numdoc INT, IN p_tipodoc INT, IN p_bodega INT)
BEGIN
  -- items of a visaed document leaving from a warehouse whose exit is not registered yet; codigo, fechavis (year) and
  -- numvis are the type and visa of the document
  SELECT l.numite, l.cantidad, l.descrip, l.bodega, l.tipodoc AS codigo, CAST(e.numerovis AS INT) AS numvis,
    YEAR(e.fechavis) AS fechavis, l.codigo AS producto, l.zeta
  FROM v_lineasdoc l JOIN enviados e ON e.numint = l.numdoc AND e.tipodoc = l.tipodoc
  WHERE l.numdoc = p_numdoc AND l.tipodoc = p_tipodoc AND l.bodega = p_bodega
    AND NOT EXISTS (SELECT 1 FROM detregistrosalida r WHERE r.numdoc = l.numdoc AND r.tipodoc = l.tipodoc AND r.numite = l.numite)
  ORDER BY l.numite;
END //
DELIMITER ;
