DELIMITER //
CREATE OR REPLACE PROCEDURE SpCantidadDocumentos(IN p_d DATETIME, IN p_h DATETIME)
BEGIN
  -- how many invoices (1) and receipts (2) the sales modules issued in a date range, not counting void ones
  SELECT ID_TIPODOC, COUNT(*) AS CantDocumentos FROM MOD_DOCVTA
  WHERE DATE(FECHA_DOC) BETWEEN DATE(p_d) AND DATE(p_h) AND NULO_DOC = 0
  GROUP BY ID_TIPODOC ORDER BY ID_TIPODOC;
END //
DELIMITER ;
